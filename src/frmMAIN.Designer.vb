Partial Class frmMAIN
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMAIN))
        Me.ovenTemp = New System.Windows.Forms.Label()
        Me.lblOVENTEMP = New System.Windows.Forms.Label()
        Me.lblFLOWRATE = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblCELLPRESSURE = New System.Windows.Forms.Label()
        Me.CellPressure = New System.Windows.Forms.Label()
        Me.lblEXTPRESSURE = New System.Windows.Forms.Label()
        Me.externalPressure = New System.Windows.Forms.Label()
        Me.lblEXTPRESSUREMSG = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tmrLEDS = New System.Windows.Forms.Timer(Me.components)
        Me.panelCHART = New System.Windows.Forms.Panel()
        Me.Chart = New AxiStripChartXControl.AxiStripChartX()
        Me.popupMenuCHART = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnOPTIONS = New System.Windows.Forms.Button()
        Me.btnZOOM = New System.Windows.Forms.Button()
        Me.btnSIZEY = New System.Windows.Forms.Button()
        Me.btnSIZEX = New System.Windows.Forms.Button()
        Me.btnSCROLLY = New System.Windows.Forms.Button()
        Me.btnSCROLLX = New System.Windows.Forms.Button()
        Me.btnPLOT = New System.Windows.Forms.Button()
        Me.tmrSECOND = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblUPDATERATE = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtLOGGING_INFO = New System.Windows.Forms.TextBox()
        Me.tmrRX_LED = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lblERRLINK = New System.Windows.Forms.Label()
        Me.tmrFLASH_NOTSTABLE = New System.Windows.Forms.Timer(Me.components)
        Me.tmrmodBUSTCP = New System.Windows.Forms.Timer(Me.components)
        Me.lblppmV = New System.Windows.Forms.Label()
        Me.ppmV = New System.Windows.Forms.Label()
        Me.lblppmW = New System.Windows.Forms.Label()
        Me.ppmW = New System.Windows.Forms.Label()
        Me.lblmgm3 = New System.Windows.Forms.Label()
        Me.mgm3 = New System.Windows.Forms.Label()
        Me.lblWvpPA = New System.Windows.Forms.Label()
        Me.wvppa = New System.Windows.Forms.Label()
        Me.lbllbsMMscf = New System.Windows.Forms.Label()
        Me.lbsmmscf = New System.Windows.Forms.Label()
        Me.lblDewPoint = New System.Windows.Forms.Label()
        Me.dewpoint = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AL1 = New System.Windows.Forms.Label()
        Me.AL2 = New System.Windows.Forms.Label()
        Me.AL3 = New System.Windows.Forms.Label()
        Me.AL4 = New System.Windows.Forms.Label()
        Me.lblSTATUS = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblMODE = New System.Windows.Forms.Label()
        Me.lblGASPHASE = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblGASPHASECOUNTDOWN = New System.Windows.Forms.Label()
        Me.gasPhaseCountDown = New System.Windows.Forms.Label()
        Me.settleCycles = New System.Windows.Forms.Label()
        Me.lblSETTLECYCLES = New System.Windows.Forms.Label()
        Me.calCycles = New System.Windows.Forms.Label()
        Me.lblCALCYCLES = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrmodBUSSERIAL = New System.Windows.Forms.Timer(Me.components)
        Me.LED_COMMS = New System.Windows.Forms.PictureBox()
        Me.picNOTSTABLE = New System.Windows.Forms.PictureBox()
        Me.btnABOUT = New System.Windows.Forms.Button()
        Me.btnLOGGING = New System.Windows.Forms.Button()
        Me.btnSETUP = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.comboFLOWUNIT = New System.Windows.Forms.ComboBox()
        Me.panelCHART.SuspendLayout()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupMenuCHART.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.LED_COMMS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNOTSTABLE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ovenTemp
        '
        Me.ovenTemp.AutoSize = True
        Me.ovenTemp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ovenTemp.ForeColor = System.Drawing.Color.Black
        Me.ovenTemp.Location = New System.Drawing.Point(328, 145)
        Me.ovenTemp.Name = "ovenTemp"
        Me.ovenTemp.Size = New System.Drawing.Size(134, 18)
        Me.ovenTemp.TabIndex = 174
        Me.ovenTemp.Text = "Oven temperature (°?)"
        Me.ovenTemp.UseCompatibleTextRendering = True
        '
        'lblOVENTEMP
        '
        Me.lblOVENTEMP.AutoSize = True
        Me.lblOVENTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOVENTEMP.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOVENTEMP.ForeColor = System.Drawing.Color.DimGray
        Me.lblOVENTEMP.Location = New System.Drawing.Point(505, 134)
        Me.lblOVENTEMP.Name = "lblOVENTEMP"
        Me.lblOVENTEMP.Size = New System.Drawing.Size(54, 37)
        Me.lblOVENTEMP.TabIndex = 175
        Me.lblOVENTEMP.Text = "--.--"
        Me.lblOVENTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOVENTEMP.UseCompatibleTextRendering = True
        '
        'lblFLOWRATE
        '
        Me.lblFLOWRATE.AutoSize = True
        Me.lblFLOWRATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFLOWRATE.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFLOWRATE.ForeColor = System.Drawing.Color.DimGray
        Me.lblFLOWRATE.Location = New System.Drawing.Point(505, 174)
        Me.lblFLOWRATE.Name = "lblFLOWRATE"
        Me.lblFLOWRATE.Size = New System.Drawing.Size(37, 37)
        Me.lblFLOWRATE.TabIndex = 178
        Me.lblFLOWRATE.Text = "---"
        Me.lblFLOWRATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFLOWRATE.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(328, 185)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(58, 18)
        Me.Label24.TabIndex = 177
        Me.Label24.Text = "Flow rate"
        Me.Label24.UseCompatibleTextRendering = True
        '
        'lblCELLPRESSURE
        '
        Me.lblCELLPRESSURE.AutoSize = True
        Me.lblCELLPRESSURE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblCELLPRESSURE.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCELLPRESSURE.ForeColor = System.Drawing.Color.DimGray
        Me.lblCELLPRESSURE.Location = New System.Drawing.Point(505, 214)
        Me.lblCELLPRESSURE.Name = "lblCELLPRESSURE"
        Me.lblCELLPRESSURE.Size = New System.Drawing.Size(54, 37)
        Me.lblCELLPRESSURE.TabIndex = 184
        Me.lblCELLPRESSURE.Text = "--.--"
        Me.lblCELLPRESSURE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCELLPRESSURE.UseCompatibleTextRendering = True
        '
        'CellPressure
        '
        Me.CellPressure.AutoSize = True
        Me.CellPressure.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellPressure.ForeColor = System.Drawing.Color.Black
        Me.CellPressure.Location = New System.Drawing.Point(328, 225)
        Me.CellPressure.Name = "CellPressure"
        Me.CellPressure.Size = New System.Drawing.Size(98, 18)
        Me.CellPressure.TabIndex = 183
        Me.CellPressure.Text = "Cell pressure (?)"
        Me.CellPressure.UseCompatibleTextRendering = True
        '
        'lblEXTPRESSURE
        '
        Me.lblEXTPRESSURE.AutoSize = True
        Me.lblEXTPRESSURE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblEXTPRESSURE.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEXTPRESSURE.ForeColor = System.Drawing.Color.DimGray
        Me.lblEXTPRESSURE.Location = New System.Drawing.Point(505, 254)
        Me.lblEXTPRESSURE.Name = "lblEXTPRESSURE"
        Me.lblEXTPRESSURE.Size = New System.Drawing.Size(54, 37)
        Me.lblEXTPRESSURE.TabIndex = 187
        Me.lblEXTPRESSURE.Text = "--.--"
        Me.lblEXTPRESSURE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEXTPRESSURE.UseCompatibleTextRendering = True
        '
        'externalPressure
        '
        Me.externalPressure.AutoSize = True
        Me.externalPressure.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.externalPressure.ForeColor = System.Drawing.Color.Black
        Me.externalPressure.Location = New System.Drawing.Point(328, 265)
        Me.externalPressure.Name = "externalPressure"
        Me.externalPressure.Size = New System.Drawing.Size(124, 18)
        Me.externalPressure.TabIndex = 186
        Me.externalPressure.Text = "External pressure (?)"
        Me.externalPressure.UseCompatibleTextRendering = True
        '
        'lblEXTPRESSUREMSG
        '
        Me.lblEXTPRESSUREMSG.AutoSize = True
        Me.lblEXTPRESSUREMSG.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lblEXTPRESSUREMSG.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTPRESSUREMSG.Location = New System.Drawing.Point(328, 283)
        Me.lblEXTPRESSUREMSG.Name = "lblEXTPRESSUREMSG"
        Me.lblEXTPRESSUREMSG.Size = New System.Drawing.Size(43, 18)
        Me.lblEXTPRESSUREMSG.TabIndex = 207
        Me.lblEXTPRESSUREMSG.Text = "(none)"
        Me.lblEXTPRESSUREMSG.UseCompatibleTextRendering = True
        Me.lblEXTPRESSUREMSG.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(653, 145)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(99, 18)
        Me.Label12.TabIndex = 213
        Me.Label12.Text = "Communications"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(653, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 18)
        Me.Label13.TabIndex = 215
        Me.Label13.Text = "Alarms"
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(653, 225)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 18)
        Me.Label14.TabIndex = 217
        Me.Label14.Text = "Status"
        Me.Label14.UseCompatibleTextRendering = True
        '
        'tmrLEDS
        '
        Me.tmrLEDS.Enabled = True
        Me.tmrLEDS.Interval = 500
        '
        'panelCHART
        '
        Me.panelCHART.Controls.Add(Me.Chart)
        Me.panelCHART.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panelCHART.Location = New System.Drawing.Point(0, 449)
        Me.panelCHART.Name = "panelCHART"
        Me.panelCHART.Size = New System.Drawing.Size(910, 285)
        Me.panelCHART.TabIndex = 228
        '
        'Chart
        '
        Me.Chart.ContextMenuStrip = Me.popupMenuCHART
        Me.Chart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart.Enabled = True
        Me.Chart.Location = New System.Drawing.Point(0, 0)
        Me.Chart.Name = "Chart"
        Me.Chart.OcxState = CType(resources.GetObject("Chart.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Chart.Size = New System.Drawing.Size(910, 285)
        Me.Chart.TabIndex = 228
        '
        'popupMenuCHART
        '
        Me.popupMenuCHART.BackColor = System.Drawing.Color.White
        Me.popupMenuCHART.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.popupMenuCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.popupMenuCHART.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.popupMenuCHART.Name = "popupMenuCHART"
        Me.popupMenuCHART.ShowImageMargin = False
        Me.popupMenuCHART.Size = New System.Drawing.Size(93, 26)
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.OptionsToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.OptionsToolStripMenuItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.OptionsToolStripMenuItem.Text = "Options"
        Me.OptionsToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.OptionsToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'btnOPTIONS
        '
        Me.btnOPTIONS.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnOPTIONS.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnOPTIONS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOPTIONS.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnOPTIONS.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnOPTIONS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOPTIONS.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOPTIONS.ForeColor = System.Drawing.Color.White
        Me.btnOPTIONS.Location = New System.Drawing.Point(352, 399)
        Me.btnOPTIONS.Name = "btnOPTIONS"
        Me.btnOPTIONS.Size = New System.Drawing.Size(58, 30)
        Me.btnOPTIONS.TabIndex = 246
        Me.btnOPTIONS.Text = "OPTIONS"
        Me.btnOPTIONS.UseCompatibleTextRendering = True
        Me.btnOPTIONS.UseVisualStyleBackColor = False
        '
        'btnZOOM
        '
        Me.btnZOOM.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnZOOM.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnZOOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZOOM.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnZOOM.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnZOOM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnZOOM.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZOOM.ForeColor = System.Drawing.Color.DarkGray
        Me.btnZOOM.Location = New System.Drawing.Point(295, 399)
        Me.btnZOOM.Name = "btnZOOM"
        Me.btnZOOM.Size = New System.Drawing.Size(58, 30)
        Me.btnZOOM.TabIndex = 245
        Me.btnZOOM.Text = "ZOOM BOX"
        Me.btnZOOM.UseCompatibleTextRendering = True
        Me.btnZOOM.UseVisualStyleBackColor = False
        '
        'btnSIZEY
        '
        Me.btnSIZEY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEY.Location = New System.Drawing.Point(238, 399)
        Me.btnSIZEY.Name = "btnSIZEY"
        Me.btnSIZEY.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEY.TabIndex = 244
        Me.btnSIZEY.Text = "SIZE-Y"
        Me.btnSIZEY.UseCompatibleTextRendering = True
        Me.btnSIZEY.UseVisualStyleBackColor = False
        '
        'btnSIZEX
        '
        Me.btnSIZEX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSIZEX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSIZEX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSIZEX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSIZEX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSIZEX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSIZEX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSIZEX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSIZEX.Location = New System.Drawing.Point(181, 399)
        Me.btnSIZEX.Name = "btnSIZEX"
        Me.btnSIZEX.Size = New System.Drawing.Size(58, 30)
        Me.btnSIZEX.TabIndex = 243
        Me.btnSIZEX.Text = "SIZE-X"
        Me.btnSIZEX.UseCompatibleTextRendering = True
        Me.btnSIZEX.UseVisualStyleBackColor = False
        '
        'btnSCROLLY
        '
        Me.btnSCROLLY.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLY.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLY.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLY.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLY.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLY.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLY.Location = New System.Drawing.Point(124, 399)
        Me.btnSCROLLY.Name = "btnSCROLLY"
        Me.btnSCROLLY.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLY.TabIndex = 242
        Me.btnSCROLLY.Text = "SCROLL-Y"
        Me.btnSCROLLY.UseCompatibleTextRendering = True
        Me.btnSCROLLY.UseVisualStyleBackColor = False
        '
        'btnSCROLLX
        '
        Me.btnSCROLLX.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSCROLLX.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSCROLLX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSCROLLX.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnSCROLLX.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSCROLLX.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSCROLLX.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSCROLLX.ForeColor = System.Drawing.Color.DarkGray
        Me.btnSCROLLX.Location = New System.Drawing.Point(67, 399)
        Me.btnSCROLLX.Name = "btnSCROLLX"
        Me.btnSCROLLX.Size = New System.Drawing.Size(58, 30)
        Me.btnSCROLLX.TabIndex = 241
        Me.btnSCROLLX.Text = "SCROLL-X"
        Me.btnSCROLLX.UseCompatibleTextRendering = True
        Me.btnSCROLLX.UseVisualStyleBackColor = False
        '
        'btnPLOT
        '
        Me.btnPLOT.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnPLOT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnPLOT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPLOT.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.btnPLOT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnPLOT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPLOT.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPLOT.ForeColor = System.Drawing.Color.White
        Me.btnPLOT.Location = New System.Drawing.Point(10, 399)
        Me.btnPLOT.Name = "btnPLOT"
        Me.btnPLOT.Size = New System.Drawing.Size(58, 30)
        Me.btnPLOT.TabIndex = 240
        Me.btnPLOT.Text = "PLOT"
        Me.btnPLOT.UseCompatibleTextRendering = True
        Me.btnPLOT.UseVisualStyleBackColor = False
        '
        'tmrSECOND
        '
        Me.tmrSECOND.Interval = 200
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DarkGray
        Me.Label2.Location = New System.Drawing.Point(430, 409)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 10)
        Me.Label2.TabIndex = 247
        Me.Label2.Text = "UPDATE RATE:"
        '
        'lblUPDATERATE
        '
        Me.lblUPDATERATE.AutoSize = True
        Me.lblUPDATERATE.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.lblUPDATERATE.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.lblUPDATERATE.ForeColor = System.Drawing.Color.LightGray
        Me.lblUPDATERATE.Location = New System.Drawing.Point(499, 409)
        Me.lblUPDATERATE.Name = "lblUPDATERATE"
        Me.lblUPDATERATE.Size = New System.Drawing.Size(50, 10)
        Me.lblUPDATERATE.TabIndex = 248
        Me.lblUPDATERATE.Text = "5 SECONDS"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(555, 409)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 10)
        Me.Label15.TabIndex = 249
        Me.Label15.Text = "(CLICK OPTIONS TO CHANGE)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(653, 345)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 18)
        Me.Label7.TabIndex = 251
        Me.Label7.Text = "Logging"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'txtLOGGING_INFO
        '
        Me.txtLOGGING_INFO.BackColor = System.Drawing.Color.White
        Me.txtLOGGING_INFO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtLOGGING_INFO.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtLOGGING_INFO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLOGGING_INFO.ForeColor = System.Drawing.Color.Firebrick
        Me.txtLOGGING_INFO.Location = New System.Drawing.Point(762, 345)
        Me.txtLOGGING_INFO.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.txtLOGGING_INFO.Multiline = True
        Me.txtLOGGING_INFO.Name = "txtLOGGING_INFO"
        Me.txtLOGGING_INFO.ReadOnly = True
        Me.txtLOGGING_INFO.Size = New System.Drawing.Size(136, 26)
        Me.txtLOGGING_INFO.TabIndex = 252
        Me.txtLOGGING_INFO.Text = "NOT LOGGING"
        '
        'tmrRX_LED
        '
        Me.tmrRX_LED.Interval = 200
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\GALVEDOR\from C\GALVEDOR\PROJECTS\XTC600\Software\XTP600\XTC 601 Application Hel" & _
            "p.chm"
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.RoyalBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.DarkGray
        Me.Button1.Location = New System.Drawing.Point(701, 399)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 30)
        Me.Button1.TabIndex = 257
        Me.Button1.Text = "DEFAULTS"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        Me.Button1.Visible = False
        '
        'lblERRLINK
        '
        Me.lblERRLINK.AutoSize = True
        Me.lblERRLINK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblERRLINK.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblERRLINK.ForeColor = System.Drawing.Color.Blue
        Me.lblERRLINK.Location = New System.Drawing.Point(708, 225)
        Me.lblERRLINK.Name = "lblERRLINK"
        Me.lblERRLINK.Size = New System.Drawing.Size(41, 18)
        Me.lblERRLINK.TabIndex = 263
        Me.lblERRLINK.Text = "(view)"
        Me.lblERRLINK.UseCompatibleTextRendering = True
        Me.lblERRLINK.Visible = False
        '
        'tmrFLASH_NOTSTABLE
        '
        Me.tmrFLASH_NOTSTABLE.Enabled = True
        Me.tmrFLASH_NOTSTABLE.Interval = 500
        '
        'lblppmV
        '
        Me.lblppmV.AutoSize = True
        Me.lblppmV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblppmV.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblppmV.ForeColor = System.Drawing.Color.DimGray
        Me.lblppmV.Location = New System.Drawing.Point(165, 134)
        Me.lblppmV.Name = "lblppmV"
        Me.lblppmV.Size = New System.Drawing.Size(54, 37)
        Me.lblppmV.TabIndex = 271
        Me.lblppmV.Text = "--.--"
        Me.lblppmV.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblppmV.UseCompatibleTextRendering = True
        '
        'ppmV
        '
        Me.ppmV.AutoSize = True
        Me.ppmV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppmV.ForeColor = System.Drawing.Color.Black
        Me.ppmV.Location = New System.Drawing.Point(12, 145)
        Me.ppmV.Name = "ppmV"
        Me.ppmV.Size = New System.Drawing.Size(47, 18)
        Me.ppmV.TabIndex = 270
        Me.ppmV.Text = "ppm(V)"
        Me.ppmV.UseCompatibleTextRendering = True
        '
        'lblppmW
        '
        Me.lblppmW.AutoSize = True
        Me.lblppmW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblppmW.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblppmW.ForeColor = System.Drawing.Color.DimGray
        Me.lblppmW.Location = New System.Drawing.Point(165, 174)
        Me.lblppmW.Name = "lblppmW"
        Me.lblppmW.Size = New System.Drawing.Size(54, 37)
        Me.lblppmW.TabIndex = 273
        Me.lblppmW.Text = "--.--"
        Me.lblppmW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblppmW.UseCompatibleTextRendering = True
        '
        'ppmW
        '
        Me.ppmW.AutoSize = True
        Me.ppmW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ppmW.ForeColor = System.Drawing.Color.Black
        Me.ppmW.Location = New System.Drawing.Point(12, 185)
        Me.ppmW.Name = "ppmW"
        Me.ppmW.Size = New System.Drawing.Size(51, 18)
        Me.ppmW.TabIndex = 272
        Me.ppmW.Text = "ppm(W)"
        Me.ppmW.UseCompatibleTextRendering = True
        '
        'lblmgm3
        '
        Me.lblmgm3.AutoSize = True
        Me.lblmgm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblmgm3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmgm3.ForeColor = System.Drawing.Color.DimGray
        Me.lblmgm3.Location = New System.Drawing.Point(165, 214)
        Me.lblmgm3.Name = "lblmgm3"
        Me.lblmgm3.Size = New System.Drawing.Size(54, 37)
        Me.lblmgm3.TabIndex = 275
        Me.lblmgm3.Text = "--.--"
        Me.lblmgm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblmgm3.UseCompatibleTextRendering = True
        '
        'mgm3
        '
        Me.mgm3.AutoSize = True
        Me.mgm3.BackColor = System.Drawing.Color.Transparent
        Me.mgm3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mgm3.ForeColor = System.Drawing.Color.Black
        Me.mgm3.Location = New System.Drawing.Point(12, 225)
        Me.mgm3.Name = "mgm3"
        Me.mgm3.Size = New System.Drawing.Size(46, 18)
        Me.mgm3.TabIndex = 274
        Me.mgm3.Text = "mg/m³"
        Me.mgm3.UseCompatibleTextRendering = True
        '
        'lblWvpPA
        '
        Me.lblWvpPA.AutoSize = True
        Me.lblWvpPA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWvpPA.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWvpPA.ForeColor = System.Drawing.Color.DimGray
        Me.lblWvpPA.Location = New System.Drawing.Point(165, 254)
        Me.lblWvpPA.Name = "lblWvpPA"
        Me.lblWvpPA.Size = New System.Drawing.Size(54, 37)
        Me.lblWvpPA.TabIndex = 277
        Me.lblWvpPA.Text = "--.--"
        Me.lblWvpPA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblWvpPA.UseCompatibleTextRendering = True
        '
        'wvppa
        '
        Me.wvppa.AutoSize = True
        Me.wvppa.BackColor = System.Drawing.Color.Transparent
        Me.wvppa.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.wvppa.ForeColor = System.Drawing.Color.Black
        Me.wvppa.Location = New System.Drawing.Point(12, 265)
        Me.wvppa.Name = "wvppa"
        Me.wvppa.Size = New System.Drawing.Size(48, 18)
        Me.wvppa.TabIndex = 276
        Me.wvppa.Text = "WVP Pa"
        Me.wvppa.UseCompatibleTextRendering = True
        '
        'lbllbsMMscf
        '
        Me.lbllbsMMscf.AutoSize = True
        Me.lbllbsMMscf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbllbsMMscf.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbllbsMMscf.ForeColor = System.Drawing.Color.DimGray
        Me.lbllbsMMscf.Location = New System.Drawing.Point(165, 294)
        Me.lbllbsMMscf.Name = "lbllbsMMscf"
        Me.lbllbsMMscf.Size = New System.Drawing.Size(54, 37)
        Me.lbllbsMMscf.TabIndex = 279
        Me.lbllbsMMscf.Text = "--.--"
        Me.lbllbsMMscf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbllbsMMscf.UseCompatibleTextRendering = True
        '
        'lbsmmscf
        '
        Me.lbsmmscf.AutoSize = True
        Me.lbsmmscf.BackColor = System.Drawing.Color.Transparent
        Me.lbsmmscf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbsmmscf.ForeColor = System.Drawing.Color.Black
        Me.lbsmmscf.Location = New System.Drawing.Point(12, 305)
        Me.lbsmmscf.Name = "lbsmmscf"
        Me.lbsmmscf.Size = New System.Drawing.Size(63, 18)
        Me.lbsmmscf.TabIndex = 278
        Me.lbsmmscf.Text = "lbs/MMscf"
        Me.lbsmmscf.UseCompatibleTextRendering = True
        '
        'lblDewPoint
        '
        Me.lblDewPoint.AutoSize = True
        Me.lblDewPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDewPoint.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDewPoint.ForeColor = System.Drawing.Color.DimGray
        Me.lblDewPoint.Location = New System.Drawing.Point(165, 334)
        Me.lblDewPoint.Name = "lblDewPoint"
        Me.lblDewPoint.Size = New System.Drawing.Size(54, 37)
        Me.lblDewPoint.TabIndex = 281
        Me.lblDewPoint.Text = "--.--"
        Me.lblDewPoint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDewPoint.UseCompatibleTextRendering = True
        '
        'dewpoint
        '
        Me.dewpoint.AutoSize = True
        Me.dewpoint.BackColor = System.Drawing.Color.Transparent
        Me.dewpoint.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dewpoint.ForeColor = System.Drawing.Color.Black
        Me.dewpoint.Location = New System.Drawing.Point(12, 345)
        Me.dewpoint.Name = "dewpoint"
        Me.dewpoint.Size = New System.Drawing.Size(59, 18)
        Me.dewpoint.TabIndex = 280
        Me.dewpoint.Text = "Dp (°?, ?)"
        Me.dewpoint.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(53, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 15)
        Me.Label3.TabIndex = 285
        Me.Label3.Text = "AL2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(103, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(26, 15)
        Me.Label4.TabIndex = 286
        Me.Label4.Text = "AL3"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(153, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 15)
        Me.Label5.TabIndex = 287
        Me.Label5.Text = "Warnings"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.AL1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AL2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AL3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.AL4, 3, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(708, 185)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.24324!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 56.75676!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(202, 37)
        Me.TableLayoutPanel1.TabIndex = 288
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DimGray
        Me.Label6.Location = New System.Drawing.Point(3, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 15)
        Me.Label6.TabIndex = 285
        Me.Label6.Text = "AL1"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'AL1
        '
        Me.AL1.AutoSize = True
        Me.AL1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AL1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL1.ForeColor = System.Drawing.Color.DimGray
        Me.AL1.Location = New System.Drawing.Point(3, 15)
        Me.AL1.Name = "AL1"
        Me.AL1.Size = New System.Drawing.Size(11, 18)
        Me.AL1.TabIndex = 288
        Me.AL1.Text = "?"
        Me.AL1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AL1.UseCompatibleTextRendering = True
        '
        'AL2
        '
        Me.AL2.AutoSize = True
        Me.AL2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AL2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL2.ForeColor = System.Drawing.Color.DimGray
        Me.AL2.Location = New System.Drawing.Point(53, 15)
        Me.AL2.Name = "AL2"
        Me.AL2.Size = New System.Drawing.Size(11, 18)
        Me.AL2.TabIndex = 289
        Me.AL2.Text = "?"
        Me.AL2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AL2.UseCompatibleTextRendering = True
        '
        'AL3
        '
        Me.AL3.AutoSize = True
        Me.AL3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AL3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL3.ForeColor = System.Drawing.Color.DimGray
        Me.AL3.Location = New System.Drawing.Point(103, 15)
        Me.AL3.Name = "AL3"
        Me.AL3.Size = New System.Drawing.Size(11, 18)
        Me.AL3.TabIndex = 290
        Me.AL3.Text = "?"
        Me.AL3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AL3.UseCompatibleTextRendering = True
        '
        'AL4
        '
        Me.AL4.AutoSize = True
        Me.AL4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AL4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AL4.ForeColor = System.Drawing.Color.Gray
        Me.AL4.Location = New System.Drawing.Point(153, 15)
        Me.AL4.Name = "AL4"
        Me.AL4.Size = New System.Drawing.Size(11, 18)
        Me.AL4.TabIndex = 291
        Me.AL4.Text = "?"
        Me.AL4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AL4.UseCompatibleTextRendering = True
        '
        'lblSTATUS
        '
        Me.lblSTATUS.AutoSize = True
        Me.lblSTATUS.BackColor = System.Drawing.Color.White
        Me.lblSTATUS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTATUS.ForeColor = System.Drawing.Color.DimGray
        Me.lblSTATUS.Location = New System.Drawing.Point(762, 225)
        Me.lblSTATUS.Name = "lblSTATUS"
        Me.lblSTATUS.Size = New System.Drawing.Size(11, 18)
        Me.lblSTATUS.TabIndex = 290
        Me.lblSTATUS.Text = "?"
        Me.lblSTATUS.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(653, 243)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 18)
        Me.Label1.TabIndex = 291
        Me.Label1.Text = "Mode"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lblMODE
        '
        Me.lblMODE.AutoSize = True
        Me.lblMODE.BackColor = System.Drawing.Color.White
        Me.lblMODE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMODE.ForeColor = System.Drawing.Color.DimGray
        Me.lblMODE.Location = New System.Drawing.Point(762, 243)
        Me.lblMODE.Name = "lblMODE"
        Me.lblMODE.Size = New System.Drawing.Size(11, 18)
        Me.lblMODE.TabIndex = 292
        Me.lblMODE.Text = "?"
        Me.lblMODE.UseCompatibleTextRendering = True
        '
        'lblGASPHASE
        '
        Me.lblGASPHASE.AutoSize = True
        Me.lblGASPHASE.BackColor = System.Drawing.Color.White
        Me.lblGASPHASE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGASPHASE.ForeColor = System.Drawing.Color.DimGray
        Me.lblGASPHASE.Location = New System.Drawing.Point(762, 300)
        Me.lblGASPHASE.Name = "lblGASPHASE"
        Me.lblGASPHASE.Size = New System.Drawing.Size(11, 18)
        Me.lblGASPHASE.TabIndex = 294
        Me.lblGASPHASE.Text = "?"
        Me.lblGASPHASE.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(653, 300)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(62, 18)
        Me.Label9.TabIndex = 293
        Me.Label9.Text = "Gas phase"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'lblGASPHASECOUNTDOWN
        '
        Me.lblGASPHASECOUNTDOWN.AutoSize = True
        Me.lblGASPHASECOUNTDOWN.BackColor = System.Drawing.Color.White
        Me.lblGASPHASECOUNTDOWN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGASPHASECOUNTDOWN.ForeColor = System.Drawing.Color.DimGray
        Me.lblGASPHASECOUNTDOWN.Location = New System.Drawing.Point(762, 318)
        Me.lblGASPHASECOUNTDOWN.Name = "lblGASPHASECOUNTDOWN"
        Me.lblGASPHASECOUNTDOWN.Size = New System.Drawing.Size(11, 18)
        Me.lblGASPHASECOUNTDOWN.TabIndex = 295
        Me.lblGASPHASECOUNTDOWN.Text = "?"
        Me.lblGASPHASECOUNTDOWN.UseCompatibleTextRendering = True
        '
        'gasPhaseCountDown
        '
        Me.gasPhaseCountDown.AutoSize = True
        Me.gasPhaseCountDown.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gasPhaseCountDown.ForeColor = System.Drawing.Color.DimGray
        Me.gasPhaseCountDown.Location = New System.Drawing.Point(665, 318)
        Me.gasPhaseCountDown.Name = "gasPhaseCountDown"
        Me.gasPhaseCountDown.Size = New System.Drawing.Size(74, 18)
        Me.gasPhaseCountDown.TabIndex = 296
        Me.gasPhaseCountDown.Text = "Countdown:"
        Me.gasPhaseCountDown.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.gasPhaseCountDown.UseCompatibleTextRendering = True
        '
        'settleCycles
        '
        Me.settleCycles.AutoSize = True
        Me.settleCycles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settleCycles.ForeColor = System.Drawing.Color.DimGray
        Me.settleCycles.Location = New System.Drawing.Point(659, 261)
        Me.settleCycles.Name = "settleCycles"
        Me.settleCycles.Size = New System.Drawing.Size(80, 18)
        Me.settleCycles.TabIndex = 297
        Me.settleCycles.Text = "Settle cycles:"
        Me.settleCycles.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.settleCycles.UseCompatibleTextRendering = True
        '
        'lblSETTLECYCLES
        '
        Me.lblSETTLECYCLES.AutoSize = True
        Me.lblSETTLECYCLES.BackColor = System.Drawing.Color.White
        Me.lblSETTLECYCLES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSETTLECYCLES.ForeColor = System.Drawing.Color.DimGray
        Me.lblSETTLECYCLES.Location = New System.Drawing.Point(762, 261)
        Me.lblSETTLECYCLES.Name = "lblSETTLECYCLES"
        Me.lblSETTLECYCLES.Size = New System.Drawing.Size(11, 18)
        Me.lblSETTLECYCLES.TabIndex = 298
        Me.lblSETTLECYCLES.Text = "?"
        Me.lblSETTLECYCLES.UseCompatibleTextRendering = True
        '
        'calCycles
        '
        Me.calCycles.AutoSize = True
        Me.calCycles.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.calCycles.ForeColor = System.Drawing.Color.DimGray
        Me.calCycles.Location = New System.Drawing.Point(672, 279)
        Me.calCycles.Name = "calCycles"
        Me.calCycles.Size = New System.Drawing.Size(67, 18)
        Me.calCycles.TabIndex = 299
        Me.calCycles.Text = "Cal. cycles:"
        Me.calCycles.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.calCycles.UseCompatibleTextRendering = True
        '
        'lblCALCYCLES
        '
        Me.lblCALCYCLES.AutoSize = True
        Me.lblCALCYCLES.BackColor = System.Drawing.Color.White
        Me.lblCALCYCLES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCALCYCLES.ForeColor = System.Drawing.Color.DimGray
        Me.lblCALCYCLES.Location = New System.Drawing.Point(762, 279)
        Me.lblCALCYCLES.Name = "lblCALCYCLES"
        Me.lblCALCYCLES.Size = New System.Drawing.Size(11, 18)
        Me.lblCALCYCLES.TabIndex = 300
        Me.lblCALCYCLES.Text = "?"
        Me.lblCALCYCLES.UseCompatibleTextRendering = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.BackColor = System.Drawing.Color.White
        Me.ToolTip1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.ToolTip1.InitialDelay = 20
        Me.ToolTip1.ReshowDelay = 200
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'tmrmodBUSSERIAL
        '
        Me.tmrmodBUSSERIAL.Interval = 170
        '
        'LED_COMMS
        '
        Me.LED_COMMS.Image = Global.QMA.My.Resources.Resources.OFF_2
        Me.LED_COMMS.InitialImage = CType(resources.GetObject("LED_COMMS.InitialImage"), System.Drawing.Image)
        Me.LED_COMMS.Location = New System.Drawing.Point(755, 137)
        Me.LED_COMMS.Name = "LED_COMMS"
        Me.LED_COMMS.Size = New System.Drawing.Size(52, 30)
        Me.LED_COMMS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.LED_COMMS.TabIndex = 283
        Me.LED_COMMS.TabStop = False
        '
        'picNOTSTABLE
        '
        Me.picNOTSTABLE.Image = CType(resources.GetObject("picNOTSTABLE.Image"), System.Drawing.Image)
        Me.picNOTSTABLE.Location = New System.Drawing.Point(468, 135)
        Me.picNOTSTABLE.Name = "picNOTSTABLE"
        Me.picNOTSTABLE.Size = New System.Drawing.Size(32, 32)
        Me.picNOTSTABLE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNOTSTABLE.TabIndex = 264
        Me.picNOTSTABLE.TabStop = False
        Me.picNOTSTABLE.Visible = False
        '
        'btnABOUT
        '
        Me.btnABOUT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnABOUT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnABOUT.Enabled = False
        Me.btnABOUT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnABOUT.FlatAppearance.BorderSize = 0
        Me.btnABOUT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnABOUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABOUT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABOUT.ForeColor = System.Drawing.Color.White
        Me.btnABOUT.Image = CType(resources.GetObject("btnABOUT.Image"), System.Drawing.Image)
        Me.btnABOUT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABOUT.Location = New System.Drawing.Point(506, 81)
        Me.btnABOUT.Name = "btnABOUT"
        Me.btnABOUT.Size = New System.Drawing.Size(133, 38)
        Me.btnABOUT.TabIndex = 255
        Me.btnABOUT.Text = " About"
        Me.btnABOUT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnABOUT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnABOUT.UseVisualStyleBackColor = False
        '
        'btnLOGGING
        '
        Me.btnLOGGING.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnLOGGING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLOGGING.Enabled = False
        Me.btnLOGGING.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnLOGGING.FlatAppearance.BorderSize = 0
        Me.btnLOGGING.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnLOGGING.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLOGGING.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLOGGING.ForeColor = System.Drawing.Color.White
        Me.btnLOGGING.Image = CType(resources.GetObject("btnLOGGING.Image"), System.Drawing.Image)
        Me.btnLOGGING.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLOGGING.Location = New System.Drawing.Point(0, 81)
        Me.btnLOGGING.Name = "btnLOGGING"
        Me.btnLOGGING.Size = New System.Drawing.Size(140, 38)
        Me.btnLOGGING.TabIndex = 114
        Me.btnLOGGING.Text = " Data logging"
        Me.btnLOGGING.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLOGGING.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLOGGING.UseVisualStyleBackColor = False
        '
        'btnSETUP
        '
        Me.btnSETUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnSETUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETUP.Enabled = False
        Me.btnSETUP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSETUP.FlatAppearance.BorderSize = 0
        Me.btnSETUP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnSETUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETUP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETUP.ForeColor = System.Drawing.Color.White
        Me.btnSETUP.Image = CType(resources.GetObject("btnSETUP.Image"), System.Drawing.Image)
        Me.btnSETUP.Location = New System.Drawing.Point(141, 81)
        Me.btnSETUP.Name = "btnSETUP"
        Me.btnSETUP.Size = New System.Drawing.Size(245, 38)
        Me.btnSETUP.TabIndex = 115
        Me.btnSETUP.Text = " Parameters / Field calibration"
        Me.btnSETUP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSETUP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnSETUP.UseVisualStyleBackColor = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 377)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(910, 21)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 239
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PictureBox2.Location = New System.Drawing.Point(0, 398)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(910, 51)
        Me.PictureBox2.TabIndex = 238
        Me.PictureBox2.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(294, 145)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(1, 196)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 224
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(608, 145)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(1, 196)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 149
        Me.PictureBox4.TabStop = False
        '
        'btnQUIT
        '
        Me.btnQUIT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnQUIT.FlatAppearance.BorderSize = 0
        Me.btnQUIT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.White
        Me.btnQUIT.Image = CType(resources.GetObject("btnQUIT.Image"), System.Drawing.Image)
        Me.btnQUIT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQUIT.Location = New System.Drawing.Point(774, 81)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(136, 38)
        Me.btnQUIT.TabIndex = 119
        Me.btnQUIT.Text = " Quit"
        Me.btnQUIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnQUIT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnHELP.FlatAppearance.BorderSize = 0
        Me.btnHELP.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.White
        Me.btnHELP.Image = CType(resources.GetObject("btnHELP.Image"), System.Drawing.Image)
        Me.btnHELP.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHELP.Location = New System.Drawing.Point(640, 81)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(133, 38)
        Me.btnHELP.TabIndex = 118
        Me.btnHELP.Text = " Help"
        Me.btnHELP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnHELP.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnCONNECT
        '
        Me.btnCONNECT.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnCONNECT.FlatAppearance.BorderSize = 0
        Me.btnCONNECT.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(54, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.White
        Me.btnCONNECT.Image = CType(resources.GetObject("btnCONNECT.Image"), System.Drawing.Image)
        Me.btnCONNECT.Location = New System.Drawing.Point(387, 81)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(118, 38)
        Me.btnCONNECT.TabIndex = 116
        Me.btnCONNECT.Text = " Connect"
        Me.btnCONNECT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCONNECT.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(910, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'comboFLOWUNIT
        '
        Me.comboFLOWUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboFLOWUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboFLOWUNIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboFLOWUNIT.FormattingEnabled = True
        Me.comboFLOWUNIT.Items.AddRange(New Object() {"ml/min", "sccm"})
        Me.comboFLOWUNIT.Location = New System.Drawing.Point(392, 181)
        Me.comboFLOWUNIT.Name = "comboFLOWUNIT"
        Me.comboFLOWUNIT.Size = New System.Drawing.Size(70, 21)
        Me.comboFLOWUNIT.TabIndex = 301
        '
        'frmMAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(910, 734)
        Me.Controls.Add(Me.comboFLOWUNIT)
        Me.Controls.Add(Me.lblCALCYCLES)
        Me.Controls.Add(Me.calCycles)
        Me.Controls.Add(Me.lblSETTLECYCLES)
        Me.Controls.Add(Me.settleCycles)
        Me.Controls.Add(Me.gasPhaseCountDown)
        Me.Controls.Add(Me.lblGASPHASECOUNTDOWN)
        Me.Controls.Add(Me.lblGASPHASE)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lblMODE)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSTATUS)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.LED_COMMS)
        Me.Controls.Add(Me.lblDewPoint)
        Me.Controls.Add(Me.dewpoint)
        Me.Controls.Add(Me.lbllbsMMscf)
        Me.Controls.Add(Me.lbsmmscf)
        Me.Controls.Add(Me.lblWvpPA)
        Me.Controls.Add(Me.wvppa)
        Me.Controls.Add(Me.lblmgm3)
        Me.Controls.Add(Me.mgm3)
        Me.Controls.Add(Me.lblppmW)
        Me.Controls.Add(Me.ppmW)
        Me.Controls.Add(Me.lblppmV)
        Me.Controls.Add(Me.ppmV)
        Me.Controls.Add(Me.picNOTSTABLE)
        Me.Controls.Add(Me.lblERRLINK)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnABOUT)
        Me.Controls.Add(Me.btnLOGGING)
        Me.Controls.Add(Me.btnSETUP)
        Me.Controls.Add(Me.btnOPTIONS)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lblUPDATERATE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnZOOM)
        Me.Controls.Add(Me.txtLOGGING_INFO)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.btnSIZEY)
        Me.Controls.Add(Me.btnSIZEX)
        Me.Controls.Add(Me.btnSCROLLY)
        Me.Controls.Add(Me.btnSCROLLX)
        Me.Controls.Add(Me.btnPLOT)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.panelCHART)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblEXTPRESSUREMSG)
        Me.Controls.Add(Me.lblEXTPRESSURE)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.externalPressure)
        Me.Controls.Add(Me.btnQUIT)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCONNECT)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblCELLPRESSURE)
        Me.Controls.Add(Me.CellPressure)
        Me.Controls.Add(Me.lblFLOWRATE)
        Me.Controls.Add(Me.lblOVENTEMP)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ovenTemp)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.panelCHART.ResumeLayout(False)
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupMenuCHART.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.LED_COMMS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNOTSTABLE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
