Partial Class frmPARAMETERS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPARAMETERS))
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblDAY = New System.Windows.Forms.Label()
        Me.lblMONTH = New System.Windows.Forms.Label()
        Me.lblYEAR = New System.Windows.Forms.Label()
        Me.adjDAY = New System.Windows.Forms.NumericUpDown()
        Me.adjYEAR = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblWHOLEDATE = New System.Windows.Forms.Label()
        Me.comboMONTH = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblWHOLETIME = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblHOUR = New System.Windows.Forms.Label()
        Me.lblMINS = New System.Windows.Forms.Label()
        Me.adjHOURS = New System.Windows.Forms.NumericUpDown()
        Me.adjMINS = New System.Windows.Forms.NumericUpDown()
        Me.lblEXTPRESSUREMIN = New System.Windows.Forms.Label()
        Me.lblFIXEDPRESSURE = New System.Windows.Forms.Label()
        Me.lblDPCALCPRSOURCE = New System.Windows.Forms.Label()
        Me.lblDPCALCMETHOD = New System.Windows.Forms.Label()
        Me.txtEXTPRESSMIN = New System.Windows.Forms.TextBox()
        Me.txtFIXEDPRESSURE = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblEXTPRESSUREMAX = New System.Windows.Forms.Label()
        Me.lblTEMPUNIT = New System.Windows.Forms.Label()
        Me.comboTEMPUNIT = New System.Windows.Forms.ComboBox()
        Me.lblPRESSUREUNIT = New System.Windows.Forms.Label()
        Me.comboPRESSUREUNIT = New System.Windows.Forms.ComboBox()
        Me.comboDPCALC = New System.Windows.Forms.ComboBox()
        Me.comboDPPRESSURESOURCE = New System.Windows.Forms.ComboBox()
        Me.txtEXTPRESSMAX = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblGASTYPE = New System.Windows.Forms.Label()
        Me.comboGASTYPE = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblUSERGAS1CORR = New System.Windows.Forms.Label()
        Me.txtUSERGAS1CORR = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblUSERGAS1MOLWEIGHT = New System.Windows.Forms.Label()
        Me.txtUSERGAS1MOLWEIGHT = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblUSERGAS2CORR = New System.Windows.Forms.Label()
        Me.txtUSERGAS2CORR = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblUSERGAS2MOLWEIGHT = New System.Windows.Forms.Label()
        Me.txtUSERGAS2MOLWEIGHT = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblUSERGAS3CORR = New System.Windows.Forms.Label()
        Me.txtUSERGAS3CORR = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblUSERGAS3MOLWEIGHT = New System.Windows.Forms.Label()
        Me.txtUSERGAS3MOLWEIGHT = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.comboAL1PARAM = New System.Windows.Forms.ComboBox()
        Me.chkAL1LATCH = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lblAL1LOSP = New System.Windows.Forms.Label()
        Me.lblAL1HISP = New System.Windows.Forms.Label()
        Me.lblAL2LOSP = New System.Windows.Forms.Label()
        Me.lblAL2HISP = New System.Windows.Forms.Label()
        Me.lblALARM3 = New System.Windows.Forms.Label()
        Me.lblAL3LOSP = New System.Windows.Forms.Label()
        Me.lblAL3HISP = New System.Windows.Forms.Label()
        Me.lblALARM2 = New System.Windows.Forms.Label()
        Me.lblALARM1 = New System.Windows.Forms.Label()
        Me.txtAL1LOSP = New System.Windows.Forms.TextBox()
        Me.txtAL2LOSP = New System.Windows.Forms.TextBox()
        Me.txtAL2HISP = New System.Windows.Forms.TextBox()
        Me.txtAL3LOSP = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.comboAL2PARAM = New System.Windows.Forms.ComboBox()
        Me.chkAL2LATCH = New System.Windows.Forms.CheckBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.comboAL3PARAM = New System.Windows.Forms.ComboBox()
        Me.chkAL3LATCH = New System.Windows.Forms.CheckBox()
        Me.txtAL1HISP = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.chkAL4LATCHED = New System.Windows.Forms.CheckBox()
        Me.chkAL4LATCH = New System.Windows.Forms.CheckBox()
        Me.lblOP1PARAM = New System.Windows.Forms.Label()
        Me.comboOP1PARAM = New System.Windows.Forms.ComboBox()
        Me.lblOP1TYPE = New System.Windows.Forms.Label()
        Me.comboOP1TYPE = New System.Windows.Forms.ComboBox()
        Me.lblOP1ZERO = New System.Windows.Forms.Label()
        Me.lblOP1SPAN = New System.Windows.Forms.Label()
        Me.lblOP2PARAM = New System.Windows.Forms.Label()
        Me.lblOP2TYPE = New System.Windows.Forms.Label()
        Me.lblOP2ZERO = New System.Windows.Forms.Label()
        Me.lblOP2SPAN = New System.Windows.Forms.Label()
        Me.txtOP1ZERO = New System.Windows.Forms.TextBox()
        Me.txtOP1SPAN = New System.Windows.Forms.TextBox()
        Me.comboOP2PARAM = New System.Windows.Forms.ComboBox()
        Me.comboOP2TYPE = New System.Windows.Forms.ComboBox()
        Me.txtOP2ZERO = New System.Windows.Forms.TextBox()
        Me.txtOP2SPAN = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.mnuFAULTSNOW = New System.Windows.Forms.MenuStrip()
        Me.mnuAL4FAULTSNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOVENTEMPNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuENCTEMPNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMFCNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCELLPRNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEXTPRNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDRIFTNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBEATFNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPPMVNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOVENTSENSORNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOP1NOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOP2NOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOSCNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuETHERNETNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDESSICANTNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMOISTGENNOW = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFAULTSUSERINPUT = New System.Windows.Forms.MenuStrip()
        Me.mnuFAULTSUSER = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOVENTEMP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuENCTEMP = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMFC = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCELLPRESS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEXTPRESS = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDRIFT = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuBEATF = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPPMV = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOVENTEMPSENSOR = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOP1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOP2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOSCPCB = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuETHERNET = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDESSICANT = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMOISTGEN = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtAL3HISP = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblSMOOTHVALUE = New System.Windows.Forms.Label()
        Me.comboSMOOTH = New System.Windows.Forms.ComboBox()
        Me.btnSETDEFAULTS = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.btnMONITOR = New System.Windows.Forms.Button()
        Me.btnCALIBRATION = New System.Windows.Forms.Button()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnSENSOR = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.btnCOPY = New System.Windows.Forms.Button()
        Me.btnmodBUS = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.btnCALHISTORY = New System.Windows.Forms.Button()
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjHOURS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjMINS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.mnuFAULTSNOW.SuspendLayout()
        Me.mnuFAULTSUSERINPUT.SuspendLayout()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(3, 78)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 26)
        Me.Label16.TabIndex = 272
        Me.Label16.Text = "Pressure unit"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(3, 182)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(133, 26)
        Me.Label10.TabIndex = 253
        Me.Label10.Text = "External pressure min."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(3, 156)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(122, 26)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "Fixed pressure value"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(3, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(143, 26)
        Me.Label5.TabIndex = 251
        Me.Label5.Text = "Dp calc. pressure source"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(3, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 26)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "Dp calc. method"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(3, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 26)
        Me.Label1.TabIndex = 249
        Me.Label1.Text = "Temperature unit"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(3, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 26)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "SYSTEM CONFIGURATION"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.43243!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.51351!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.24324!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.35135!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.89189!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label24, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label23, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label39, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDAY, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMONTH, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblYEAR, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.adjDAY, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.adjYEAR, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label25, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label27, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWHOLEDATE, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.comboMONTH, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label30, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblWHOLETIME, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label31, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHOUR, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMINS, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.adjHOURS, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.adjMINS, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEXTPRESSUREMIN, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFIXEDPRESSURE, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDPCALCPRSOURCE, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDPCALCMETHOD, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEXTPRESSMIN, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFIXEDPRESSURE, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEXTPRESSUREMAX, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTEMPUNIT, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.comboTEMPUNIT, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPRESSUREUNIT, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.comboPRESSUREUNIT, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.comboDPCALC, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.comboDPPRESSURESOURCE, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtEXTPRESSMAX, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGASTYPE, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.comboGASTYPE, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS1CORR, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS1CORR, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS1MOLWEIGHT, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS1MOLWEIGHT, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS2CORR, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS2CORR, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS2MOLWEIGHT, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS2MOLWEIGHT, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS3CORR, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS3CORR, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERGAS3MOLWEIGHT, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtUSERGAS3MOLWEIGHT, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label20, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label26, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label28, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label32, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label43, 3, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL1LOSP, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL1HISP, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL2LOSP, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL2HISP, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblALARM3, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL3LOSP, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.lblAL3HISP, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblALARM2, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblALARM1, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL1LOSP, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL2LOSP, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL2HISP, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL3LOSP, 5, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL1HISP, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label53, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label54, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label55, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label56, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label57, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label58, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label59, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label60, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label61, 0, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.chkAL4LATCHED, 4, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.chkAL4LATCH, 5, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1PARAM, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP1PARAM, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1TYPE, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP1TYPE, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1ZERO, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP1SPAN, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2PARAM, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2TYPE, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2ZERO, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOP2SPAN, 1, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1ZERO, 2, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP1SPAN, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP2PARAM, 2, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.comboOP2TYPE, 2, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2ZERO, 2, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.txtOP2SPAN, 2, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.mnuFAULTSNOW, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.mnuFAULTSUSERINPUT, 5, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.txtAL3HISP, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label35, 3, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label34, 3, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 3, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 3, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSMOOTHVALUE, 4, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.comboSMOOTH, 5, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSETDEFAULTS, 4, 24)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 26
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(944, 652)
        Me.TableLayoutPanel1.TabIndex = 276
        '
        'Label24
        '
        Me.Label24.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(757, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(41, 26)
        Me.Label24.TabIndex = 373
        Me.Label24.Text = "Adjust"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(576, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 26)
        Me.Label23.TabIndex = 372
        Me.Label23.Text = "Value now"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(3, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 26)
        Me.Label40.TabIndex = 318
        Me.Label40.Text = "PARAMETER"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(433, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 26)
        Me.Label39.TabIndex = 317
        Me.Label39.Text = "PARAMETER"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(190, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 26)
        Me.Label38.TabIndex = 316
        Me.Label38.Text = "Value now"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(306, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 26)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Adjust"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(433, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 26)
        Me.Label18.TabIndex = 366
        Me.Label18.Text = "DATE"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'lblDAY
        '
        Me.lblDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDAY.AutoSize = True
        Me.lblDAY.BackColor = System.Drawing.Color.LightGray
        Me.lblDAY.ForeColor = System.Drawing.Color.Gray
        Me.lblDAY.Location = New System.Drawing.Point(576, 55)
        Me.lblDAY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDAY.Name = "lblDAY"
        Me.lblDAY.Size = New System.Drawing.Size(175, 20)
        Me.lblDAY.TabIndex = 376
        Me.lblDAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMONTH
        '
        Me.lblMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMONTH.AutoSize = True
        Me.lblMONTH.BackColor = System.Drawing.Color.LightGray
        Me.lblMONTH.ForeColor = System.Drawing.Color.Gray
        Me.lblMONTH.Location = New System.Drawing.Point(576, 81)
        Me.lblMONTH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMONTH.Name = "lblMONTH"
        Me.lblMONTH.Size = New System.Drawing.Size(175, 20)
        Me.lblMONTH.TabIndex = 382
        Me.lblMONTH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblYEAR
        '
        Me.lblYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblYEAR.AutoSize = True
        Me.lblYEAR.BackColor = System.Drawing.Color.LightGray
        Me.lblYEAR.ForeColor = System.Drawing.Color.Gray
        Me.lblYEAR.Location = New System.Drawing.Point(576, 107)
        Me.lblYEAR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblYEAR.Name = "lblYEAR"
        Me.lblYEAR.Size = New System.Drawing.Size(175, 20)
        Me.lblYEAR.TabIndex = 383
        Me.lblYEAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjDAY
        '
        Me.adjDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjDAY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjDAY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjDAY.ForeColor = System.Drawing.Color.Black
        Me.adjDAY.Location = New System.Drawing.Point(757, 55)
        Me.adjDAY.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.adjDAY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.adjDAY.Name = "adjDAY"
        Me.adjDAY.Size = New System.Drawing.Size(184, 17)
        Me.adjDAY.TabIndex = 22
        Me.adjDAY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'adjYEAR
        '
        Me.adjYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjYEAR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjYEAR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjYEAR.Location = New System.Drawing.Point(757, 107)
        Me.adjYEAR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.adjYEAR.Name = "adjYEAR"
        Me.adjYEAR.Size = New System.Drawing.Size(184, 17)
        Me.adjYEAR.TabIndex = 24
        Me.adjYEAR.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gray
        Me.Label21.Location = New System.Drawing.Point(433, 52)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(26, 26)
        Me.Label21.TabIndex = 367
        Me.Label21.Text = "Day"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(433, 78)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 26)
        Me.Label25.TabIndex = 380
        Me.Label25.Text = "Month"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Gray
        Me.Label27.Location = New System.Drawing.Point(433, 104)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 26)
        Me.Label27.TabIndex = 381
        Me.Label27.Text = "Year"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.UseCompatibleTextRendering = True
        '
        'lblWHOLEDATE
        '
        Me.lblWHOLEDATE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWHOLEDATE.AutoSize = True
        Me.lblWHOLEDATE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWHOLEDATE.ForeColor = System.Drawing.Color.Gray
        Me.lblWHOLEDATE.Location = New System.Drawing.Point(576, 29)
        Me.lblWHOLEDATE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblWHOLEDATE.Name = "lblWHOLEDATE"
        Me.lblWHOLEDATE.Size = New System.Drawing.Size(175, 20)
        Me.lblWHOLEDATE.TabIndex = 392
        Me.lblWHOLEDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboMONTH
        '
        Me.comboMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboMONTH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboMONTH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboMONTH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboMONTH.FormattingEnabled = True
        Me.comboMONTH.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.comboMONTH.Location = New System.Drawing.Point(757, 81)
        Me.comboMONTH.Name = "comboMONTH"
        Me.comboMONTH.Size = New System.Drawing.Size(184, 21)
        Me.comboMONTH.TabIndex = 23
        '
        'Label30
        '
        Me.Label30.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(433, 130)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 26)
        Me.Label30.TabIndex = 387
        Me.Label30.Text = "TIME"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.UseCompatibleTextRendering = True
        '
        'lblWHOLETIME
        '
        Me.lblWHOLETIME.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblWHOLETIME.AutoSize = True
        Me.lblWHOLETIME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblWHOLETIME.ForeColor = System.Drawing.Color.Gray
        Me.lblWHOLETIME.Location = New System.Drawing.Point(576, 133)
        Me.lblWHOLETIME.Margin = New System.Windows.Forms.Padding(3)
        Me.lblWHOLETIME.Name = "lblWHOLETIME"
        Me.lblWHOLETIME.Size = New System.Drawing.Size(175, 20)
        Me.lblWHOLETIME.TabIndex = 393
        Me.lblWHOLETIME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(433, 156)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(38, 26)
        Me.Label22.TabIndex = 369
        Me.Label22.Text = "Hours"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Gray
        Me.Label31.Location = New System.Drawing.Point(433, 182)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 26)
        Me.Label31.TabIndex = 388
        Me.Label31.Text = "Minutes"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.UseCompatibleTextRendering = True
        '
        'lblHOUR
        '
        Me.lblHOUR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHOUR.AutoSize = True
        Me.lblHOUR.BackColor = System.Drawing.Color.LightGray
        Me.lblHOUR.ForeColor = System.Drawing.Color.Gray
        Me.lblHOUR.Location = New System.Drawing.Point(576, 159)
        Me.lblHOUR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHOUR.Name = "lblHOUR"
        Me.lblHOUR.Size = New System.Drawing.Size(175, 20)
        Me.lblHOUR.TabIndex = 377
        Me.lblHOUR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMINS
        '
        Me.lblMINS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMINS.AutoSize = True
        Me.lblMINS.BackColor = System.Drawing.Color.LightGray
        Me.lblMINS.ForeColor = System.Drawing.Color.Gray
        Me.lblMINS.Location = New System.Drawing.Point(576, 185)
        Me.lblMINS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMINS.Name = "lblMINS"
        Me.lblMINS.Size = New System.Drawing.Size(175, 20)
        Me.lblMINS.TabIndex = 389
        Me.lblMINS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjHOURS
        '
        Me.adjHOURS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjHOURS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjHOURS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjHOURS.Location = New System.Drawing.Point(757, 159)
        Me.adjHOURS.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.adjHOURS.Name = "adjHOURS"
        Me.adjHOURS.Size = New System.Drawing.Size(184, 17)
        Me.adjHOURS.TabIndex = 25
        '
        'adjMINS
        '
        Me.adjMINS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjMINS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjMINS.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjMINS.Location = New System.Drawing.Point(757, 185)
        Me.adjMINS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.adjMINS.Name = "adjMINS"
        Me.adjMINS.Size = New System.Drawing.Size(184, 17)
        Me.adjMINS.TabIndex = 26
        '
        'lblEXTPRESSUREMIN
        '
        Me.lblEXTPRESSUREMIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEXTPRESSUREMIN.AutoSize = True
        Me.lblEXTPRESSUREMIN.BackColor = System.Drawing.Color.LightGray
        Me.lblEXTPRESSUREMIN.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTPRESSUREMIN.Location = New System.Drawing.Point(190, 185)
        Me.lblEXTPRESSUREMIN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEXTPRESSUREMIN.Name = "lblEXTPRESSUREMIN"
        Me.lblEXTPRESSUREMIN.Size = New System.Drawing.Size(110, 20)
        Me.lblEXTPRESSUREMIN.TabIndex = 330
        Me.lblEXTPRESSUREMIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFIXEDPRESSURE
        '
        Me.lblFIXEDPRESSURE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFIXEDPRESSURE.AutoSize = True
        Me.lblFIXEDPRESSURE.BackColor = System.Drawing.Color.LightGray
        Me.lblFIXEDPRESSURE.ForeColor = System.Drawing.Color.Gray
        Me.lblFIXEDPRESSURE.Location = New System.Drawing.Point(190, 159)
        Me.lblFIXEDPRESSURE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblFIXEDPRESSURE.Name = "lblFIXEDPRESSURE"
        Me.lblFIXEDPRESSURE.Size = New System.Drawing.Size(110, 20)
        Me.lblFIXEDPRESSURE.TabIndex = 322
        Me.lblFIXEDPRESSURE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDPCALCPRSOURCE
        '
        Me.lblDPCALCPRSOURCE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDPCALCPRSOURCE.AutoSize = True
        Me.lblDPCALCPRSOURCE.BackColor = System.Drawing.Color.LightGray
        Me.lblDPCALCPRSOURCE.ForeColor = System.Drawing.Color.Gray
        Me.lblDPCALCPRSOURCE.Location = New System.Drawing.Point(190, 133)
        Me.lblDPCALCPRSOURCE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDPCALCPRSOURCE.Name = "lblDPCALCPRSOURCE"
        Me.lblDPCALCPRSOURCE.Size = New System.Drawing.Size(110, 20)
        Me.lblDPCALCPRSOURCE.TabIndex = 321
        Me.lblDPCALCPRSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDPCALCMETHOD
        '
        Me.lblDPCALCMETHOD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDPCALCMETHOD.AutoSize = True
        Me.lblDPCALCMETHOD.BackColor = System.Drawing.Color.LightGray
        Me.lblDPCALCMETHOD.ForeColor = System.Drawing.Color.Gray
        Me.lblDPCALCMETHOD.Location = New System.Drawing.Point(190, 107)
        Me.lblDPCALCMETHOD.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDPCALCMETHOD.Name = "lblDPCALCMETHOD"
        Me.lblDPCALCMETHOD.Size = New System.Drawing.Size(110, 20)
        Me.lblDPCALCMETHOD.TabIndex = 320
        Me.lblDPCALCMETHOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtEXTPRESSMIN
        '
        Me.txtEXTPRESSMIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEXTPRESSMIN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEXTPRESSMIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEXTPRESSMIN.Location = New System.Drawing.Point(306, 185)
        Me.txtEXTPRESSMIN.Multiline = True
        Me.txtEXTPRESSMIN.Name = "txtEXTPRESSMIN"
        Me.txtEXTPRESSMIN.Size = New System.Drawing.Size(121, 20)
        Me.txtEXTPRESSMIN.TabIndex = 5
        '
        'txtFIXEDPRESSURE
        '
        Me.txtFIXEDPRESSURE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFIXEDPRESSURE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFIXEDPRESSURE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFIXEDPRESSURE.Location = New System.Drawing.Point(306, 159)
        Me.txtFIXEDPRESSURE.Multiline = True
        Me.txtFIXEDPRESSURE.Name = "txtFIXEDPRESSURE"
        Me.txtFIXEDPRESSURE.Size = New System.Drawing.Size(121, 20)
        Me.txtFIXEDPRESSURE.TabIndex = 4
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(3, 208)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(136, 26)
        Me.Label33.TabIndex = 418
        Me.Label33.Text = "External pressure max."
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseCompatibleTextRendering = True
        '
        'lblEXTPRESSUREMAX
        '
        Me.lblEXTPRESSUREMAX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblEXTPRESSUREMAX.AutoSize = True
        Me.lblEXTPRESSUREMAX.BackColor = System.Drawing.Color.LightGray
        Me.lblEXTPRESSUREMAX.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTPRESSUREMAX.Location = New System.Drawing.Point(190, 211)
        Me.lblEXTPRESSUREMAX.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEXTPRESSUREMAX.Name = "lblEXTPRESSUREMAX"
        Me.lblEXTPRESSUREMAX.Size = New System.Drawing.Size(110, 20)
        Me.lblEXTPRESSUREMAX.TabIndex = 419
        Me.lblEXTPRESSUREMAX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTEMPUNIT
        '
        Me.lblTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTEMPUNIT.AutoSize = True
        Me.lblTEMPUNIT.BackColor = System.Drawing.Color.LightGray
        Me.lblTEMPUNIT.ForeColor = System.Drawing.Color.Gray
        Me.lblTEMPUNIT.Location = New System.Drawing.Point(190, 55)
        Me.lblTEMPUNIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTEMPUNIT.Name = "lblTEMPUNIT"
        Me.lblTEMPUNIT.Size = New System.Drawing.Size(110, 20)
        Me.lblTEMPUNIT.TabIndex = 319
        Me.lblTEMPUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboTEMPUNIT
        '
        Me.comboTEMPUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboTEMPUNIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboTEMPUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboTEMPUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboTEMPUNIT.FormattingEnabled = True
        Me.comboTEMPUNIT.Items.AddRange(New Object() {"°C", "°F"})
        Me.comboTEMPUNIT.Location = New System.Drawing.Point(306, 55)
        Me.comboTEMPUNIT.Name = "comboTEMPUNIT"
        Me.comboTEMPUNIT.Size = New System.Drawing.Size(121, 21)
        Me.comboTEMPUNIT.TabIndex = 0
        '
        'lblPRESSUREUNIT
        '
        Me.lblPRESSUREUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPRESSUREUNIT.AutoSize = True
        Me.lblPRESSUREUNIT.BackColor = System.Drawing.Color.LightGray
        Me.lblPRESSUREUNIT.ForeColor = System.Drawing.Color.Gray
        Me.lblPRESSUREUNIT.Location = New System.Drawing.Point(190, 81)
        Me.lblPRESSUREUNIT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblPRESSUREUNIT.Name = "lblPRESSUREUNIT"
        Me.lblPRESSUREUNIT.Size = New System.Drawing.Size(110, 20)
        Me.lblPRESSUREUNIT.TabIndex = 328
        Me.lblPRESSUREUNIT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboPRESSUREUNIT
        '
        Me.comboPRESSUREUNIT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboPRESSUREUNIT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboPRESSUREUNIT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboPRESSUREUNIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboPRESSUREUNIT.FormattingEnabled = True
        Me.comboPRESSUREUNIT.Items.AddRange(New Object() {"barg", "bara", "psig", "psia", "MPa", "mmHg"})
        Me.comboPRESSUREUNIT.Location = New System.Drawing.Point(306, 81)
        Me.comboPRESSUREUNIT.Name = "comboPRESSUREUNIT"
        Me.comboPRESSUREUNIT.Size = New System.Drawing.Size(121, 21)
        Me.comboPRESSUREUNIT.TabIndex = 1
        '
        'comboDPCALC
        '
        Me.comboDPCALC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboDPCALC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboDPCALC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboDPCALC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboDPCALC.FormattingEnabled = True
        Me.comboDPCALC.Items.AddRange(New Object() {"IGT Bulletin 8 ", "ISO 18453", "Ideal gas"})
        Me.comboDPCALC.Location = New System.Drawing.Point(306, 107)
        Me.comboDPCALC.Name = "comboDPCALC"
        Me.comboDPCALC.Size = New System.Drawing.Size(121, 21)
        Me.comboDPCALC.TabIndex = 2
        '
        'comboDPPRESSURESOURCE
        '
        Me.comboDPPRESSURESOURCE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboDPPRESSURESOURCE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboDPPRESSURESOURCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboDPPRESSURESOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboDPPRESSURESOURCE.FormattingEnabled = True
        Me.comboDPPRESSURESOURCE.Items.AddRange(New Object() {"Atmospheric", "Fixed pressure", "Ext. line pressure"})
        Me.comboDPPRESSURESOURCE.Location = New System.Drawing.Point(306, 133)
        Me.comboDPPRESSURESOURCE.Name = "comboDPPRESSURESOURCE"
        Me.comboDPPRESSURESOURCE.Size = New System.Drawing.Size(121, 21)
        Me.comboDPPRESSURESOURCE.TabIndex = 3
        '
        'txtEXTPRESSMAX
        '
        Me.txtEXTPRESSMAX.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtEXTPRESSMAX.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEXTPRESSMAX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtEXTPRESSMAX.Location = New System.Drawing.Point(306, 211)
        Me.txtEXTPRESSMAX.Multiline = True
        Me.txtEXTPRESSMAX.Name = "txtEXTPRESSMAX"
        Me.txtEXTPRESSMAX.Size = New System.Drawing.Size(121, 20)
        Me.txtEXTPRESSMAX.TabIndex = 6
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(3, 234)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(54, 26)
        Me.Label29.TabIndex = 415
        Me.Label29.Text = "Gas type"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'lblGASTYPE
        '
        Me.lblGASTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblGASTYPE.AutoSize = True
        Me.lblGASTYPE.BackColor = System.Drawing.Color.LightGray
        Me.lblGASTYPE.ForeColor = System.Drawing.Color.Gray
        Me.lblGASTYPE.Location = New System.Drawing.Point(190, 237)
        Me.lblGASTYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblGASTYPE.Name = "lblGASTYPE"
        Me.lblGASTYPE.Size = New System.Drawing.Size(110, 20)
        Me.lblGASTYPE.TabIndex = 416
        Me.lblGASTYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboGASTYPE
        '
        Me.comboGASTYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboGASTYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboGASTYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGASTYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboGASTYPE.FormattingEnabled = True
        Me.comboGASTYPE.Items.AddRange(New Object() {"Air", "Ar", "CH4", "C2H2", "C2H4", "C2H6", "C3H6", "C3H8", "C4H10", "CO", "CO2", "H2", "He", "Kr", "N2", "Ne", "NH3", "NO", "N2O", "O2", "XE", "UserGas1", "UserGas2", "UserGas3"})
        Me.comboGASTYPE.Location = New System.Drawing.Point(306, 237)
        Me.comboGASTYPE.Name = "comboGASTYPE"
        Me.comboGASTYPE.Size = New System.Drawing.Size(121, 21)
        Me.comboGASTYPE.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(3, 260)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 26)
        Me.Label4.TabIndex = 423
        Me.Label4.Text = "User gas 1 FCF"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lblUSERGAS1CORR
        '
        Me.lblUSERGAS1CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS1CORR.AutoSize = True
        Me.lblUSERGAS1CORR.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS1CORR.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS1CORR.Location = New System.Drawing.Point(190, 263)
        Me.lblUSERGAS1CORR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS1CORR.Name = "lblUSERGAS1CORR"
        Me.lblUSERGAS1CORR.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS1CORR.TabIndex = 426
        Me.lblUSERGAS1CORR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS1CORR
        '
        Me.txtUSERGAS1CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS1CORR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS1CORR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS1CORR.Location = New System.Drawing.Point(306, 263)
        Me.txtUSERGAS1CORR.Multiline = True
        Me.txtUSERGAS1CORR.Name = "txtUSERGAS1CORR"
        Me.txtUSERGAS1CORR.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS1CORR.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(3, 286)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(166, 26)
        Me.Label14.TabIndex = 428
        Me.Label14.Text = "User gas 1 molecular weight"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'lblUSERGAS1MOLWEIGHT
        '
        Me.lblUSERGAS1MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS1MOLWEIGHT.AutoSize = True
        Me.lblUSERGAS1MOLWEIGHT.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS1MOLWEIGHT.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS1MOLWEIGHT.Location = New System.Drawing.Point(190, 289)
        Me.lblUSERGAS1MOLWEIGHT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS1MOLWEIGHT.Name = "lblUSERGAS1MOLWEIGHT"
        Me.lblUSERGAS1MOLWEIGHT.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS1MOLWEIGHT.TabIndex = 349
        Me.lblUSERGAS1MOLWEIGHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS1MOLWEIGHT
        '
        Me.txtUSERGAS1MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS1MOLWEIGHT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS1MOLWEIGHT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS1MOLWEIGHT.Location = New System.Drawing.Point(306, 289)
        Me.txtUSERGAS1MOLWEIGHT.Multiline = True
        Me.txtUSERGAS1MOLWEIGHT.Name = "txtUSERGAS1MOLWEIGHT"
        Me.txtUSERGAS1MOLWEIGHT.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS1MOLWEIGHT.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(3, 312)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 26)
        Me.Label7.TabIndex = 424
        Me.Label7.Text = "User gas 2 FCF"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'lblUSERGAS2CORR
        '
        Me.lblUSERGAS2CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS2CORR.AutoSize = True
        Me.lblUSERGAS2CORR.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS2CORR.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS2CORR.Location = New System.Drawing.Point(190, 315)
        Me.lblUSERGAS2CORR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS2CORR.Name = "lblUSERGAS2CORR"
        Me.lblUSERGAS2CORR.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS2CORR.TabIndex = 427
        Me.lblUSERGAS2CORR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS2CORR
        '
        Me.txtUSERGAS2CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS2CORR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS2CORR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS2CORR.Location = New System.Drawing.Point(306, 315)
        Me.txtUSERGAS2CORR.Multiline = True
        Me.txtUSERGAS2CORR.Name = "txtUSERGAS2CORR"
        Me.txtUSERGAS2CORR.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS2CORR.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(3, 338)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(166, 26)
        Me.Label15.TabIndex = 429
        Me.Label15.Text = "User gas 2 molecular weight"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'lblUSERGAS2MOLWEIGHT
        '
        Me.lblUSERGAS2MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS2MOLWEIGHT.AutoSize = True
        Me.lblUSERGAS2MOLWEIGHT.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS2MOLWEIGHT.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS2MOLWEIGHT.Location = New System.Drawing.Point(190, 341)
        Me.lblUSERGAS2MOLWEIGHT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS2MOLWEIGHT.Name = "lblUSERGAS2MOLWEIGHT"
        Me.lblUSERGAS2MOLWEIGHT.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS2MOLWEIGHT.TabIndex = 430
        Me.lblUSERGAS2MOLWEIGHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS2MOLWEIGHT
        '
        Me.txtUSERGAS2MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS2MOLWEIGHT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS2MOLWEIGHT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS2MOLWEIGHT.Location = New System.Drawing.Point(306, 341)
        Me.txtUSERGAS2MOLWEIGHT.Multiline = True
        Me.txtUSERGAS2MOLWEIGHT.Name = "txtUSERGAS2MOLWEIGHT"
        Me.txtUSERGAS2MOLWEIGHT.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS2MOLWEIGHT.TabIndex = 11
        '
        'Label42
        '
        Me.Label42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(3, 364)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(88, 26)
        Me.Label42.TabIndex = 425
        Me.Label42.Text = "User gas 3 FCF"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'lblUSERGAS3CORR
        '
        Me.lblUSERGAS3CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS3CORR.AutoSize = True
        Me.lblUSERGAS3CORR.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS3CORR.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS3CORR.Location = New System.Drawing.Point(190, 367)
        Me.lblUSERGAS3CORR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS3CORR.Name = "lblUSERGAS3CORR"
        Me.lblUSERGAS3CORR.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS3CORR.TabIndex = 329
        Me.lblUSERGAS3CORR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS3CORR
        '
        Me.txtUSERGAS3CORR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS3CORR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS3CORR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS3CORR.Location = New System.Drawing.Point(306, 367)
        Me.txtUSERGAS3CORR.Multiline = True
        Me.txtUSERGAS3CORR.Name = "txtUSERGAS3CORR"
        Me.txtUSERGAS3CORR.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS3CORR.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(3, 390)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(166, 26)
        Me.Label17.TabIndex = 432
        Me.Label17.Text = "User gas 3 molecular weight"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'lblUSERGAS3MOLWEIGHT
        '
        Me.lblUSERGAS3MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERGAS3MOLWEIGHT.AutoSize = True
        Me.lblUSERGAS3MOLWEIGHT.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERGAS3MOLWEIGHT.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERGAS3MOLWEIGHT.Location = New System.Drawing.Point(190, 393)
        Me.lblUSERGAS3MOLWEIGHT.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERGAS3MOLWEIGHT.Name = "lblUSERGAS3MOLWEIGHT"
        Me.lblUSERGAS3MOLWEIGHT.Size = New System.Drawing.Size(110, 20)
        Me.lblUSERGAS3MOLWEIGHT.TabIndex = 433
        Me.lblUSERGAS3MOLWEIGHT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtUSERGAS3MOLWEIGHT
        '
        Me.txtUSERGAS3MOLWEIGHT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtUSERGAS3MOLWEIGHT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUSERGAS3MOLWEIGHT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtUSERGAS3MOLWEIGHT.Location = New System.Drawing.Point(306, 393)
        Me.txtUSERGAS3MOLWEIGHT.Multiline = True
        Me.txtUSERGAS3MOLWEIGHT.Name = "txtUSERGAS3MOLWEIGHT"
        Me.txtUSERGAS3MOLWEIGHT.Size = New System.Drawing.Size(121, 20)
        Me.txtUSERGAS3MOLWEIGHT.TabIndex = 13
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(433, 234)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 26)
        Me.Label11.TabIndex = 435
        Me.Label11.Text = "ALARMS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(433, 260)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 26)
        Me.Label13.TabIndex = 436
        Me.Label13.Text = "ALARM 1"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.comboAL1PARAM)
        Me.Panel1.Controls.Add(Me.chkAL1LATCH)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(754, 260)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 26)
        Me.Panel1.TabIndex = 437
        '
        'comboAL1PARAM
        '
        Me.comboAL1PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboAL1PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboAL1PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboAL1PARAM.FormattingEnabled = True
        Me.comboAL1PARAM.Items.AddRange(New Object() {"ppmV", "ppmW", "mg/m³", "Pa", "Lbmmscf", "Dew point", "Oven temp.", "Flow rate", "Cell pressure", "Ext. line pressure"})
        Me.comboAL1PARAM.Location = New System.Drawing.Point(63, 3)
        Me.comboAL1PARAM.Name = "comboAL1PARAM"
        Me.comboAL1PARAM.Size = New System.Drawing.Size(119, 21)
        Me.comboAL1PARAM.TabIndex = 29
        '
        'chkAL1LATCH
        '
        Me.chkAL1LATCH.AutoSize = True
        Me.chkAL1LATCH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAL1LATCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAL1LATCH.Location = New System.Drawing.Point(3, 5)
        Me.chkAL1LATCH.Name = "chkAL1LATCH"
        Me.chkAL1LATCH.Size = New System.Drawing.Size(54, 17)
        Me.chkAL1LATCH.TabIndex = 28
        Me.chkAL1LATCH.Text = "Latch"
        Me.chkAL1LATCH.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(433, 286)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(78, 26)
        Me.Label19.TabIndex = 438
        Me.Label19.Text = "Low setpoint"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(433, 312)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 26)
        Me.Label3.TabIndex = 439
        Me.Label3.Text = "High setpoint"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(433, 338)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 26)
        Me.Label12.TabIndex = 440
        Me.Label12.Text = "ALARM 2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(433, 364)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(78, 26)
        Me.Label20.TabIndex = 441
        Me.Label20.Text = "Low setpoint"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(433, 390)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(81, 26)
        Me.Label26.TabIndex = 442
        Me.Label26.Text = "High setpoint"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(433, 416)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 26)
        Me.Label28.TabIndex = 443
        Me.Label28.Text = "ALARM 3"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label32
        '
        Me.Label32.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Gray
        Me.Label32.Location = New System.Drawing.Point(433, 442)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 26)
        Me.Label32.TabIndex = 444
        Me.Label32.Text = "Low setpoint"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Label37
        '
        Me.Label37.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Gray
        Me.Label37.Location = New System.Drawing.Point(433, 468)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(81, 26)
        Me.Label37.TabIndex = 445
        Me.Label37.Text = "High setpoint"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Gray
        Me.Label43.Location = New System.Drawing.Point(433, 494)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(70, 26)
        Me.Label43.TabIndex = 446
        Me.Label43.Text = "WARNINGS"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label43.UseCompatibleTextRendering = True
        '
        'lblAL1LOSP
        '
        Me.lblAL1LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL1LOSP.AutoSize = True
        Me.lblAL1LOSP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL1LOSP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL1LOSP.Location = New System.Drawing.Point(576, 289)
        Me.lblAL1LOSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL1LOSP.Name = "lblAL1LOSP"
        Me.lblAL1LOSP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL1LOSP.TabIndex = 451
        Me.lblAL1LOSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAL1HISP
        '
        Me.lblAL1HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL1HISP.AutoSize = True
        Me.lblAL1HISP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL1HISP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL1HISP.Location = New System.Drawing.Point(576, 315)
        Me.lblAL1HISP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL1HISP.Name = "lblAL1HISP"
        Me.lblAL1HISP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL1HISP.TabIndex = 452
        Me.lblAL1HISP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAL2LOSP
        '
        Me.lblAL2LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL2LOSP.AutoSize = True
        Me.lblAL2LOSP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL2LOSP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL2LOSP.Location = New System.Drawing.Point(576, 367)
        Me.lblAL2LOSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL2LOSP.Name = "lblAL2LOSP"
        Me.lblAL2LOSP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL2LOSP.TabIndex = 453
        Me.lblAL2LOSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAL2HISP
        '
        Me.lblAL2HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL2HISP.AutoSize = True
        Me.lblAL2HISP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL2HISP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL2HISP.Location = New System.Drawing.Point(576, 393)
        Me.lblAL2HISP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL2HISP.Name = "lblAL2HISP"
        Me.lblAL2HISP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL2HISP.TabIndex = 454
        Me.lblAL2HISP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblALARM3
        '
        Me.lblALARM3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblALARM3.AutoSize = True
        Me.lblALARM3.BackColor = System.Drawing.Color.LightGray
        Me.lblALARM3.ForeColor = System.Drawing.Color.Gray
        Me.lblALARM3.Location = New System.Drawing.Point(576, 419)
        Me.lblALARM3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblALARM3.Name = "lblALARM3"
        Me.lblALARM3.Size = New System.Drawing.Size(175, 20)
        Me.lblALARM3.TabIndex = 455
        Me.lblALARM3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAL3LOSP
        '
        Me.lblAL3LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL3LOSP.AutoSize = True
        Me.lblAL3LOSP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL3LOSP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL3LOSP.Location = New System.Drawing.Point(576, 445)
        Me.lblAL3LOSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL3LOSP.Name = "lblAL3LOSP"
        Me.lblAL3LOSP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL3LOSP.TabIndex = 456
        Me.lblAL3LOSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAL3HISP
        '
        Me.lblAL3HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAL3HISP.AutoSize = True
        Me.lblAL3HISP.BackColor = System.Drawing.Color.LightGray
        Me.lblAL3HISP.ForeColor = System.Drawing.Color.Gray
        Me.lblAL3HISP.Location = New System.Drawing.Point(576, 471)
        Me.lblAL3HISP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblAL3HISP.Name = "lblAL3HISP"
        Me.lblAL3HISP.Size = New System.Drawing.Size(175, 20)
        Me.lblAL3HISP.TabIndex = 457
        Me.lblAL3HISP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblALARM2
        '
        Me.lblALARM2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblALARM2.AutoSize = True
        Me.lblALARM2.BackColor = System.Drawing.Color.LightGray
        Me.lblALARM2.ForeColor = System.Drawing.Color.Gray
        Me.lblALARM2.Location = New System.Drawing.Point(576, 341)
        Me.lblALARM2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblALARM2.Name = "lblALARM2"
        Me.lblALARM2.Size = New System.Drawing.Size(175, 20)
        Me.lblALARM2.TabIndex = 458
        Me.lblALARM2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblALARM1
        '
        Me.lblALARM1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblALARM1.AutoSize = True
        Me.lblALARM1.BackColor = System.Drawing.Color.LightGray
        Me.lblALARM1.ForeColor = System.Drawing.Color.Gray
        Me.lblALARM1.Location = New System.Drawing.Point(576, 263)
        Me.lblALARM1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblALARM1.Name = "lblALARM1"
        Me.lblALARM1.Size = New System.Drawing.Size(175, 20)
        Me.lblALARM1.TabIndex = 459
        Me.lblALARM1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAL1LOSP
        '
        Me.txtAL1LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL1LOSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL1LOSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL1LOSP.Location = New System.Drawing.Point(757, 289)
        Me.txtAL1LOSP.Multiline = True
        Me.txtAL1LOSP.Name = "txtAL1LOSP"
        Me.txtAL1LOSP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL1LOSP.TabIndex = 30
        '
        'txtAL2LOSP
        '
        Me.txtAL2LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL2LOSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL2LOSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL2LOSP.Location = New System.Drawing.Point(757, 367)
        Me.txtAL2LOSP.Multiline = True
        Me.txtAL2LOSP.Name = "txtAL2LOSP"
        Me.txtAL2LOSP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL2LOSP.TabIndex = 34
        '
        'txtAL2HISP
        '
        Me.txtAL2HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL2HISP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL2HISP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL2HISP.Location = New System.Drawing.Point(757, 393)
        Me.txtAL2HISP.Multiline = True
        Me.txtAL2HISP.Name = "txtAL2HISP"
        Me.txtAL2HISP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL2HISP.TabIndex = 35
        '
        'txtAL3LOSP
        '
        Me.txtAL3LOSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL3LOSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL3LOSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL3LOSP.Location = New System.Drawing.Point(757, 445)
        Me.txtAL3LOSP.Multiline = True
        Me.txtAL3LOSP.Name = "txtAL3LOSP"
        Me.txtAL3LOSP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL3LOSP.TabIndex = 38
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.comboAL2PARAM)
        Me.Panel2.Controls.Add(Me.chkAL2LATCH)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(754, 338)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(190, 26)
        Me.Panel2.TabIndex = 466
        '
        'comboAL2PARAM
        '
        Me.comboAL2PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboAL2PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboAL2PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboAL2PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboAL2PARAM.FormattingEnabled = True
        Me.comboAL2PARAM.Items.AddRange(New Object() {"ppmV", "ppmW", "mg/m³", "Pa", "Lbmmscf", "Dew point", "Oven temp.", "Flow rate", "Cell pressure", "Ext. line pressure"})
        Me.comboAL2PARAM.Location = New System.Drawing.Point(63, 3)
        Me.comboAL2PARAM.Name = "comboAL2PARAM"
        Me.comboAL2PARAM.Size = New System.Drawing.Size(124, 21)
        Me.comboAL2PARAM.TabIndex = 33
        '
        'chkAL2LATCH
        '
        Me.chkAL2LATCH.AutoSize = True
        Me.chkAL2LATCH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAL2LATCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAL2LATCH.Location = New System.Drawing.Point(3, 5)
        Me.chkAL2LATCH.Name = "chkAL2LATCH"
        Me.chkAL2LATCH.Size = New System.Drawing.Size(54, 17)
        Me.chkAL2LATCH.TabIndex = 32
        Me.chkAL2LATCH.Text = "Latch"
        Me.chkAL2LATCH.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.comboAL3PARAM)
        Me.Panel3.Controls.Add(Me.chkAL3LATCH)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(754, 416)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(190, 26)
        Me.Panel3.TabIndex = 467
        '
        'comboAL3PARAM
        '
        Me.comboAL3PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboAL3PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboAL3PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboAL3PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboAL3PARAM.FormattingEnabled = True
        Me.comboAL3PARAM.Items.AddRange(New Object() {"ppmV", "ppmW", "mg/m³", "Pa", "Lbmmscf", "Dew point", "Oven temp.", "Flow rate", "Cell pressure", "Ext. line pressure"})
        Me.comboAL3PARAM.Location = New System.Drawing.Point(63, 3)
        Me.comboAL3PARAM.Name = "comboAL3PARAM"
        Me.comboAL3PARAM.Size = New System.Drawing.Size(124, 21)
        Me.comboAL3PARAM.TabIndex = 37
        '
        'chkAL3LATCH
        '
        Me.chkAL3LATCH.AutoSize = True
        Me.chkAL3LATCH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAL3LATCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAL3LATCH.Location = New System.Drawing.Point(3, 5)
        Me.chkAL3LATCH.Name = "chkAL3LATCH"
        Me.chkAL3LATCH.Size = New System.Drawing.Size(54, 17)
        Me.chkAL3LATCH.TabIndex = 36
        Me.chkAL3LATCH.Text = "Latch"
        Me.chkAL3LATCH.UseVisualStyleBackColor = False
        '
        'txtAL1HISP
        '
        Me.txtAL1HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL1HISP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL1HISP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL1HISP.Location = New System.Drawing.Point(757, 315)
        Me.txtAL1HISP.Multiline = True
        Me.txtAL1HISP.Name = "txtAL1HISP"
        Me.txtAL1HISP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL1HISP.TabIndex = 31
        '
        'Label53
        '
        Me.Label53.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label53.Location = New System.Drawing.Point(3, 416)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(109, 26)
        Me.Label53.TabIndex = 468
        Me.Label53.Text = "ANALOG OUTPUTS"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.UseCompatibleTextRendering = True
        '
        'Label54
        '
        Me.Label54.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Gray
        Me.Label54.Location = New System.Drawing.Point(3, 442)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(117, 26)
        Me.Label54.TabIndex = 469
        Me.Label54.Text = "Output 1 parameter"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Gray
        Me.Label55.Location = New System.Drawing.Point(3, 468)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(83, 26)
        Me.Label55.TabIndex = 470
        Me.Label55.Text = "Output 1 type"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label55.UseCompatibleTextRendering = True
        '
        'Label56
        '
        Me.Label56.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Gray
        Me.Label56.Location = New System.Drawing.Point(3, 494)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(82, 26)
        Me.Label56.TabIndex = 471
        Me.Label56.Text = "Output 1 zero"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Label57
        '
        Me.Label57.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Gray
        Me.Label57.Location = New System.Drawing.Point(3, 520)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 26)
        Me.Label57.TabIndex = 472
        Me.Label57.Text = "Output 1 span"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label57.UseCompatibleTextRendering = True
        '
        'Label58
        '
        Me.Label58.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Gray
        Me.Label58.Location = New System.Drawing.Point(3, 546)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(117, 26)
        Me.Label58.TabIndex = 473
        Me.Label58.Text = "Output 2 parameter"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label58.UseCompatibleTextRendering = True
        '
        'Label59
        '
        Me.Label59.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Gray
        Me.Label59.Location = New System.Drawing.Point(3, 572)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(83, 26)
        Me.Label59.TabIndex = 474
        Me.Label59.Text = "Output 2 type"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label59.UseCompatibleTextRendering = True
        '
        'Label60
        '
        Me.Label60.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Gray
        Me.Label60.Location = New System.Drawing.Point(3, 598)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(82, 26)
        Me.Label60.TabIndex = 475
        Me.Label60.Text = "Output 2 zero"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label60.UseCompatibleTextRendering = True
        '
        'Label61
        '
        Me.Label61.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Gray
        Me.Label61.Location = New System.Drawing.Point(3, 624)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(85, 26)
        Me.Label61.TabIndex = 476
        Me.Label61.Text = "Output 2 span"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label61.UseCompatibleTextRendering = True
        '
        'chkAL4LATCHED
        '
        Me.chkAL4LATCHED.AutoSize = True
        Me.chkAL4LATCHED.BackColor = System.Drawing.Color.LightGray
        Me.chkAL4LATCHED.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAL4LATCHED.Enabled = False
        Me.chkAL4LATCHED.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAL4LATCHED.Location = New System.Drawing.Point(576, 523)
        Me.chkAL4LATCHED.Name = "chkAL4LATCHED"
        Me.chkAL4LATCHED.Size = New System.Drawing.Size(175, 20)
        Me.chkAL4LATCHED.TabIndex = 450
        Me.chkAL4LATCHED.Text = "Latch"
        Me.chkAL4LATCHED.UseVisualStyleBackColor = False
        '
        'chkAL4LATCH
        '
        Me.chkAL4LATCH.AutoSize = True
        Me.chkAL4LATCH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.chkAL4LATCH.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAL4LATCH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkAL4LATCH.Location = New System.Drawing.Point(757, 523)
        Me.chkAL4LATCH.Name = "chkAL4LATCH"
        Me.chkAL4LATCH.Size = New System.Drawing.Size(184, 20)
        Me.chkAL4LATCH.TabIndex = 42
        Me.chkAL4LATCH.Text = "Latch"
        Me.chkAL4LATCH.UseVisualStyleBackColor = False
        '
        'lblOP1PARAM
        '
        Me.lblOP1PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1PARAM.AutoSize = True
        Me.lblOP1PARAM.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1PARAM.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1PARAM.Location = New System.Drawing.Point(190, 445)
        Me.lblOP1PARAM.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1PARAM.Name = "lblOP1PARAM"
        Me.lblOP1PARAM.Size = New System.Drawing.Size(110, 20)
        Me.lblOP1PARAM.TabIndex = 477
        Me.lblOP1PARAM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboOP1PARAM
        '
        Me.comboOP1PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP1PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP1PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP1PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP1PARAM.FormattingEnabled = True
        Me.comboOP1PARAM.Items.AddRange(New Object() {"ppmV", "ppmW", "mg/m³", "WVP Pa", "Lbs/MMscf", "Dew point", "Oven temp.", "Flow rate", "Cell pressure", "Ext. line pressure"})
        Me.comboOP1PARAM.Location = New System.Drawing.Point(306, 445)
        Me.comboOP1PARAM.Name = "comboOP1PARAM"
        Me.comboOP1PARAM.Size = New System.Drawing.Size(121, 21)
        Me.comboOP1PARAM.TabIndex = 14
        '
        'lblOP1TYPE
        '
        Me.lblOP1TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1TYPE.AutoSize = True
        Me.lblOP1TYPE.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1TYPE.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1TYPE.Location = New System.Drawing.Point(190, 471)
        Me.lblOP1TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1TYPE.Name = "lblOP1TYPE"
        Me.lblOP1TYPE.Size = New System.Drawing.Size(110, 20)
        Me.lblOP1TYPE.TabIndex = 479
        Me.lblOP1TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboOP1TYPE
        '
        Me.comboOP1TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP1TYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP1TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP1TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP1TYPE.FormattingEnabled = True
        Me.comboOP1TYPE.Items.AddRange(New Object() {"4-20mA", "1-5V"})
        Me.comboOP1TYPE.Location = New System.Drawing.Point(306, 471)
        Me.comboOP1TYPE.Name = "comboOP1TYPE"
        Me.comboOP1TYPE.Size = New System.Drawing.Size(121, 21)
        Me.comboOP1TYPE.TabIndex = 15
        '
        'lblOP1ZERO
        '
        Me.lblOP1ZERO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1ZERO.AutoSize = True
        Me.lblOP1ZERO.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1ZERO.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1ZERO.Location = New System.Drawing.Point(190, 497)
        Me.lblOP1ZERO.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1ZERO.Name = "lblOP1ZERO"
        Me.lblOP1ZERO.Size = New System.Drawing.Size(110, 20)
        Me.lblOP1ZERO.TabIndex = 481
        Me.lblOP1ZERO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP1SPAN
        '
        Me.lblOP1SPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP1SPAN.AutoSize = True
        Me.lblOP1SPAN.BackColor = System.Drawing.Color.LightGray
        Me.lblOP1SPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblOP1SPAN.Location = New System.Drawing.Point(190, 523)
        Me.lblOP1SPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP1SPAN.Name = "lblOP1SPAN"
        Me.lblOP1SPAN.Size = New System.Drawing.Size(110, 20)
        Me.lblOP1SPAN.TabIndex = 482
        Me.lblOP1SPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP2PARAM
        '
        Me.lblOP2PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2PARAM.AutoSize = True
        Me.lblOP2PARAM.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2PARAM.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2PARAM.Location = New System.Drawing.Point(190, 549)
        Me.lblOP2PARAM.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2PARAM.Name = "lblOP2PARAM"
        Me.lblOP2PARAM.Size = New System.Drawing.Size(110, 20)
        Me.lblOP2PARAM.TabIndex = 483
        Me.lblOP2PARAM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP2TYPE
        '
        Me.lblOP2TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2TYPE.AutoSize = True
        Me.lblOP2TYPE.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2TYPE.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2TYPE.Location = New System.Drawing.Point(190, 575)
        Me.lblOP2TYPE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2TYPE.Name = "lblOP2TYPE"
        Me.lblOP2TYPE.Size = New System.Drawing.Size(110, 20)
        Me.lblOP2TYPE.TabIndex = 484
        Me.lblOP2TYPE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP2ZERO
        '
        Me.lblOP2ZERO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2ZERO.AutoSize = True
        Me.lblOP2ZERO.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2ZERO.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2ZERO.Location = New System.Drawing.Point(190, 601)
        Me.lblOP2ZERO.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2ZERO.Name = "lblOP2ZERO"
        Me.lblOP2ZERO.Size = New System.Drawing.Size(110, 20)
        Me.lblOP2ZERO.TabIndex = 485
        Me.lblOP2ZERO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOP2SPAN
        '
        Me.lblOP2SPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOP2SPAN.AutoSize = True
        Me.lblOP2SPAN.BackColor = System.Drawing.Color.LightGray
        Me.lblOP2SPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblOP2SPAN.Location = New System.Drawing.Point(190, 627)
        Me.lblOP2SPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOP2SPAN.Name = "lblOP2SPAN"
        Me.lblOP2SPAN.Size = New System.Drawing.Size(110, 20)
        Me.lblOP2SPAN.TabIndex = 486
        Me.lblOP2SPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOP1ZERO
        '
        Me.txtOP1ZERO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP1ZERO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP1ZERO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1ZERO.Location = New System.Drawing.Point(306, 497)
        Me.txtOP1ZERO.Multiline = True
        Me.txtOP1ZERO.Name = "txtOP1ZERO"
        Me.txtOP1ZERO.Size = New System.Drawing.Size(121, 20)
        Me.txtOP1ZERO.TabIndex = 16
        '
        'txtOP1SPAN
        '
        Me.txtOP1SPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP1SPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP1SPAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP1SPAN.Location = New System.Drawing.Point(306, 523)
        Me.txtOP1SPAN.Multiline = True
        Me.txtOP1SPAN.Name = "txtOP1SPAN"
        Me.txtOP1SPAN.Size = New System.Drawing.Size(121, 20)
        Me.txtOP1SPAN.TabIndex = 17
        '
        'comboOP2PARAM
        '
        Me.comboOP2PARAM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP2PARAM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP2PARAM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP2PARAM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP2PARAM.FormattingEnabled = True
        Me.comboOP2PARAM.Items.AddRange(New Object() {"ppmV", "ppmW", "mg/m³", "WVP Pa", "Lbs/MMscf", "Dew point", "Oven temp.", "Flow rate", "Cell pressure", "Ext. line pressure"})
        Me.comboOP2PARAM.Location = New System.Drawing.Point(306, 549)
        Me.comboOP2PARAM.Name = "comboOP2PARAM"
        Me.comboOP2PARAM.Size = New System.Drawing.Size(121, 21)
        Me.comboOP2PARAM.TabIndex = 18
        '
        'comboOP2TYPE
        '
        Me.comboOP2TYPE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboOP2TYPE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboOP2TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboOP2TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboOP2TYPE.FormattingEnabled = True
        Me.comboOP2TYPE.Items.AddRange(New Object() {"4-20mA", "1-5V"})
        Me.comboOP2TYPE.Location = New System.Drawing.Point(306, 575)
        Me.comboOP2TYPE.Name = "comboOP2TYPE"
        Me.comboOP2TYPE.Size = New System.Drawing.Size(121, 21)
        Me.comboOP2TYPE.TabIndex = 19
        '
        'txtOP2ZERO
        '
        Me.txtOP2ZERO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP2ZERO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP2ZERO.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2ZERO.Location = New System.Drawing.Point(306, 601)
        Me.txtOP2ZERO.Multiline = True
        Me.txtOP2ZERO.Name = "txtOP2ZERO"
        Me.txtOP2ZERO.Size = New System.Drawing.Size(121, 20)
        Me.txtOP2ZERO.TabIndex = 20
        '
        'txtOP2SPAN
        '
        Me.txtOP2SPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtOP2SPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtOP2SPAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtOP2SPAN.Location = New System.Drawing.Point(306, 627)
        Me.txtOP2SPAN.Multiline = True
        Me.txtOP2SPAN.Name = "txtOP2SPAN"
        Me.txtOP2SPAN.Size = New System.Drawing.Size(121, 20)
        Me.txtOP2SPAN.TabIndex = 21
        '
        'Button2
        '
        Me.Button2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(756, 210)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(186, 22)
        Me.Button2.TabIndex = 27
        Me.Button2.Text = "Get PC date / time"
        Me.Button2.UseCompatibleTextRendering = True
        Me.Button2.UseVisualStyleBackColor = False
        '
        'mnuFAULTSNOW
        '
        Me.mnuFAULTSNOW.BackColor = System.Drawing.Color.LightGray
        Me.mnuFAULTSNOW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mnuFAULTSNOW.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAL4FAULTSNOW})
        Me.mnuFAULTSNOW.Location = New System.Drawing.Point(575, 496)
        Me.mnuFAULTSNOW.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuFAULTSNOW.Name = "mnuFAULTSNOW"
        Me.mnuFAULTSNOW.Size = New System.Drawing.Size(177, 22)
        Me.mnuFAULTSNOW.TabIndex = 40
        Me.mnuFAULTSNOW.Text = "MenuStrip2"
        '
        'mnuAL4FAULTSNOW
        '
        Me.mnuAL4FAULTSNOW.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOVENTEMPNOW, Me.mnuENCTEMPNOW, Me.mnuMFCNOW, Me.mnuCELLPRNOW, Me.mnuEXTPRNOW, Me.mnuDRIFTNOW, Me.mnuBEATFNOW, Me.mnuPPMVNOW, Me.mnuOVENTSENSORNOW, Me.mnuOP1NOW, Me.mnuOP2NOW, Me.mnuOSCNOW, Me.mnuETHERNETNOW, Me.mnuDESSICANTNOW, Me.mnuMOISTGENNOW})
        Me.mnuAL4FAULTSNOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuAL4FAULTSNOW.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuAL4FAULTSNOW.Name = "mnuAL4FAULTSNOW"
        Me.mnuAL4FAULTSNOW.Size = New System.Drawing.Size(110, 18)
        Me.mnuAL4FAULTSNOW.Text = "Alarm triggers..."
        Me.mnuAL4FAULTSNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuOVENTEMPNOW
        '
        Me.mnuOVENTEMPNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuOVENTEMPNOW.Checked = True
        Me.mnuOVENTEMPNOW.CheckOnClick = True
        Me.mnuOVENTEMPNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOVENTEMPNOW.Enabled = False
        Me.mnuOVENTEMPNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuOVENTEMPNOW.Name = "mnuOVENTEMPNOW"
        Me.mnuOVENTEMPNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuOVENTEMPNOW.Text = "Oven temperature stability"
        Me.mnuOVENTEMPNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuENCTEMPNOW
        '
        Me.mnuENCTEMPNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuENCTEMPNOW.Checked = True
        Me.mnuENCTEMPNOW.CheckOnClick = True
        Me.mnuENCTEMPNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuENCTEMPNOW.Enabled = False
        Me.mnuENCTEMPNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuENCTEMPNOW.Name = "mnuENCTEMPNOW"
        Me.mnuENCTEMPNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuENCTEMPNOW.Text = "Enclosure temperature"
        Me.mnuENCTEMPNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuMFCNOW
        '
        Me.mnuMFCNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuMFCNOW.Checked = True
        Me.mnuMFCNOW.CheckOnClick = True
        Me.mnuMFCNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuMFCNOW.Enabled = False
        Me.mnuMFCNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuMFCNOW.Name = "mnuMFCNOW"
        Me.mnuMFCNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuMFCNOW.Text = "Flow control"
        Me.mnuMFCNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuCELLPRNOW
        '
        Me.mnuCELLPRNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuCELLPRNOW.Checked = True
        Me.mnuCELLPRNOW.CheckOnClick = True
        Me.mnuCELLPRNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuCELLPRNOW.Enabled = False
        Me.mnuCELLPRNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuCELLPRNOW.Name = "mnuCELLPRNOW"
        Me.mnuCELLPRNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuCELLPRNOW.Text = "Cell pressure sensor"
        Me.mnuCELLPRNOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuEXTPRNOW
        '
        Me.mnuEXTPRNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuEXTPRNOW.Checked = True
        Me.mnuEXTPRNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuEXTPRNOW.Enabled = False
        Me.mnuEXTPRNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuEXTPRNOW.Name = "mnuEXTPRNOW"
        Me.mnuEXTPRNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuEXTPRNOW.Text = "External pressure sensor"
        '
        'mnuDRIFTNOW
        '
        Me.mnuDRIFTNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuDRIFTNOW.Checked = True
        Me.mnuDRIFTNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuDRIFTNOW.Enabled = False
        Me.mnuDRIFTNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuDRIFTNOW.Name = "mnuDRIFTNOW"
        Me.mnuDRIFTNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuDRIFTNOW.Text = "Instrument drift"
        '
        'mnuBEATFNOW
        '
        Me.mnuBEATFNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuBEATFNOW.Checked = True
        Me.mnuBEATFNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuBEATFNOW.Enabled = False
        Me.mnuBEATFNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuBEATFNOW.Name = "mnuBEATFNOW"
        Me.mnuBEATFNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuBEATFNOW.Text = "Beat frequency"
        '
        'mnuPPMVNOW
        '
        Me.mnuPPMVNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuPPMVNOW.Checked = True
        Me.mnuPPMVNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuPPMVNOW.Enabled = False
        Me.mnuPPMVNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuPPMVNOW.Name = "mnuPPMVNOW"
        Me.mnuPPMVNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuPPMVNOW.Text = "ppmV over range"
        '
        'mnuOVENTSENSORNOW
        '
        Me.mnuOVENTSENSORNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuOVENTSENSORNOW.Checked = True
        Me.mnuOVENTSENSORNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOVENTSENSORNOW.Enabled = False
        Me.mnuOVENTSENSORNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuOVENTSENSORNOW.Name = "mnuOVENTSENSORNOW"
        Me.mnuOVENTSENSORNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuOVENTSENSORNOW.Text = "Oven temperature sensor"
        '
        'mnuOP1NOW
        '
        Me.mnuOP1NOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuOP1NOW.Checked = True
        Me.mnuOP1NOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOP1NOW.Enabled = False
        Me.mnuOP1NOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuOP1NOW.Name = "mnuOP1NOW"
        Me.mnuOP1NOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuOP1NOW.Text = "mA output 1"
        '
        'mnuOP2NOW
        '
        Me.mnuOP2NOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuOP2NOW.Checked = True
        Me.mnuOP2NOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOP2NOW.Enabled = False
        Me.mnuOP2NOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuOP2NOW.Name = "mnuOP2NOW"
        Me.mnuOP2NOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuOP2NOW.Text = "mA output 2"
        '
        'mnuOSCNOW
        '
        Me.mnuOSCNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuOSCNOW.Checked = True
        Me.mnuOSCNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOSCNOW.Enabled = False
        Me.mnuOSCNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuOSCNOW.Name = "mnuOSCNOW"
        Me.mnuOSCNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuOSCNOW.Text = "Oscillator communications"
        '
        'mnuETHERNETNOW
        '
        Me.mnuETHERNETNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuETHERNETNOW.Checked = True
        Me.mnuETHERNETNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuETHERNETNOW.Enabled = False
        Me.mnuETHERNETNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuETHERNETNOW.Name = "mnuETHERNETNOW"
        Me.mnuETHERNETNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuETHERNETNOW.Text = "Ethernet communications"
        '
        'mnuDESSICANTNOW
        '
        Me.mnuDESSICANTNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuDESSICANTNOW.Checked = True
        Me.mnuDESSICANTNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuDESSICANTNOW.Enabled = False
        Me.mnuDESSICANTNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuDESSICANTNOW.Name = "mnuDESSICANTNOW"
        Me.mnuDESSICANTNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuDESSICANTNOW.Text = "Dryer service"
        '
        'mnuMOISTGENNOW
        '
        Me.mnuMOISTGENNOW.BackColor = System.Drawing.Color.Gainsboro
        Me.mnuMOISTGENNOW.Checked = True
        Me.mnuMOISTGENNOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuMOISTGENNOW.Enabled = False
        Me.mnuMOISTGENNOW.ForeColor = System.Drawing.Color.DimGray
        Me.mnuMOISTGENNOW.Name = "mnuMOISTGENNOW"
        Me.mnuMOISTGENNOW.Size = New System.Drawing.Size(228, 22)
        Me.mnuMOISTGENNOW.Text = "Moisture gen. service"
        '
        'mnuFAULTSUSERINPUT
        '
        Me.mnuFAULTSUSERINPUT.BackColor = System.Drawing.Color.LightGray
        Me.mnuFAULTSUSERINPUT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mnuFAULTSUSERINPUT.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFAULTSUSER})
        Me.mnuFAULTSUSERINPUT.Location = New System.Drawing.Point(756, 496)
        Me.mnuFAULTSUSERINPUT.Margin = New System.Windows.Forms.Padding(2)
        Me.mnuFAULTSUSERINPUT.Name = "mnuFAULTSUSERINPUT"
        Me.mnuFAULTSUSERINPUT.Size = New System.Drawing.Size(186, 22)
        Me.mnuFAULTSUSERINPUT.TabIndex = 41
        Me.mnuFAULTSUSERINPUT.Text = "MenuStrip1"
        '
        'mnuFAULTSUSER
        '
        Me.mnuFAULTSUSER.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOVENTEMP, Me.mnuENCTEMP, Me.mnuMFC, Me.mnuCELLPRESS, Me.mnuEXTPRESS, Me.mnuDRIFT, Me.mnuBEATF, Me.mnuPPMV, Me.mnuOVENTEMPSENSOR, Me.mnuOP1, Me.mnuOP2, Me.mnuOSCPCB, Me.mnuETHERNET, Me.mnuDESSICANT, Me.mnuMOISTGEN})
        Me.mnuFAULTSUSER.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuFAULTSUSER.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.mnuFAULTSUSER.Name = "mnuFAULTSUSER"
        Me.mnuFAULTSUSER.Size = New System.Drawing.Size(110, 18)
        Me.mnuFAULTSUSER.Text = "Alarm triggers..."
        Me.mnuFAULTSUSER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuOVENTEMP
        '
        Me.mnuOVENTEMP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuOVENTEMP.Checked = True
        Me.mnuOVENTEMP.CheckOnClick = True
        Me.mnuOVENTEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOVENTEMP.Name = "mnuOVENTEMP"
        Me.mnuOVENTEMP.Size = New System.Drawing.Size(228, 22)
        Me.mnuOVENTEMP.Text = "Oven temperature stability"
        Me.mnuOVENTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuENCTEMP
        '
        Me.mnuENCTEMP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuENCTEMP.Checked = True
        Me.mnuENCTEMP.CheckOnClick = True
        Me.mnuENCTEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuENCTEMP.Name = "mnuENCTEMP"
        Me.mnuENCTEMP.Size = New System.Drawing.Size(228, 22)
        Me.mnuENCTEMP.Text = "Enclosure temperature"
        Me.mnuENCTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuMFC
        '
        Me.mnuMFC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuMFC.Checked = True
        Me.mnuMFC.CheckOnClick = True
        Me.mnuMFC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuMFC.Name = "mnuMFC"
        Me.mnuMFC.Size = New System.Drawing.Size(228, 22)
        Me.mnuMFC.Text = "Flow control"
        Me.mnuMFC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuCELLPRESS
        '
        Me.mnuCELLPRESS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuCELLPRESS.Checked = True
        Me.mnuCELLPRESS.CheckOnClick = True
        Me.mnuCELLPRESS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuCELLPRESS.Name = "mnuCELLPRESS"
        Me.mnuCELLPRESS.Size = New System.Drawing.Size(228, 22)
        Me.mnuCELLPRESS.Text = "Cell pressure sensor"
        Me.mnuCELLPRESS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'mnuEXTPRESS
        '
        Me.mnuEXTPRESS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuEXTPRESS.Checked = True
        Me.mnuEXTPRESS.CheckOnClick = True
        Me.mnuEXTPRESS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuEXTPRESS.Name = "mnuEXTPRESS"
        Me.mnuEXTPRESS.Size = New System.Drawing.Size(228, 22)
        Me.mnuEXTPRESS.Text = "External pressure sensor"
        '
        'mnuDRIFT
        '
        Me.mnuDRIFT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuDRIFT.Checked = True
        Me.mnuDRIFT.CheckOnClick = True
        Me.mnuDRIFT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuDRIFT.Name = "mnuDRIFT"
        Me.mnuDRIFT.Size = New System.Drawing.Size(228, 22)
        Me.mnuDRIFT.Text = "Instrument drift"
        '
        'mnuBEATF
        '
        Me.mnuBEATF.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuBEATF.Checked = True
        Me.mnuBEATF.CheckOnClick = True
        Me.mnuBEATF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuBEATF.Name = "mnuBEATF"
        Me.mnuBEATF.Size = New System.Drawing.Size(228, 22)
        Me.mnuBEATF.Text = "Beat frequency"
        '
        'mnuPPMV
        '
        Me.mnuPPMV.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuPPMV.Checked = True
        Me.mnuPPMV.CheckOnClick = True
        Me.mnuPPMV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuPPMV.Name = "mnuPPMV"
        Me.mnuPPMV.Size = New System.Drawing.Size(228, 22)
        Me.mnuPPMV.Text = "ppmV over range"
        '
        'mnuOVENTEMPSENSOR
        '
        Me.mnuOVENTEMPSENSOR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuOVENTEMPSENSOR.Checked = True
        Me.mnuOVENTEMPSENSOR.CheckOnClick = True
        Me.mnuOVENTEMPSENSOR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOVENTEMPSENSOR.Name = "mnuOVENTEMPSENSOR"
        Me.mnuOVENTEMPSENSOR.Size = New System.Drawing.Size(228, 22)
        Me.mnuOVENTEMPSENSOR.Text = "Oven temperature sensor"
        '
        'mnuOP1
        '
        Me.mnuOP1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuOP1.Checked = True
        Me.mnuOP1.CheckOnClick = True
        Me.mnuOP1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOP1.Name = "mnuOP1"
        Me.mnuOP1.Size = New System.Drawing.Size(228, 22)
        Me.mnuOP1.Text = "mA output 1"
        '
        'mnuOP2
        '
        Me.mnuOP2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuOP2.Checked = True
        Me.mnuOP2.CheckOnClick = True
        Me.mnuOP2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOP2.Name = "mnuOP2"
        Me.mnuOP2.Size = New System.Drawing.Size(228, 22)
        Me.mnuOP2.Text = "mA output 2"
        '
        'mnuOSCPCB
        '
        Me.mnuOSCPCB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuOSCPCB.Checked = True
        Me.mnuOSCPCB.CheckOnClick = True
        Me.mnuOSCPCB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuOSCPCB.Name = "mnuOSCPCB"
        Me.mnuOSCPCB.Size = New System.Drawing.Size(228, 22)
        Me.mnuOSCPCB.Text = "Oscillator communications"
        '
        'mnuETHERNET
        '
        Me.mnuETHERNET.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuETHERNET.Checked = True
        Me.mnuETHERNET.CheckOnClick = True
        Me.mnuETHERNET.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuETHERNET.Name = "mnuETHERNET"
        Me.mnuETHERNET.Size = New System.Drawing.Size(228, 22)
        Me.mnuETHERNET.Text = "Ethernet communications"
        '
        'mnuDESSICANT
        '
        Me.mnuDESSICANT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuDESSICANT.Checked = True
        Me.mnuDESSICANT.CheckOnClick = True
        Me.mnuDESSICANT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuDESSICANT.Name = "mnuDESSICANT"
        Me.mnuDESSICANT.Size = New System.Drawing.Size(228, 22)
        Me.mnuDESSICANT.Text = "Dryer service"
        '
        'mnuMOISTGEN
        '
        Me.mnuMOISTGEN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.mnuMOISTGEN.Checked = True
        Me.mnuMOISTGEN.CheckOnClick = True
        Me.mnuMOISTGEN.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuMOISTGEN.Name = "mnuMOISTGEN"
        Me.mnuMOISTGEN.Size = New System.Drawing.Size(228, 22)
        Me.mnuMOISTGEN.Text = "Moisture gen. service"
        '
        'txtAL3HISP
        '
        Me.txtAL3HISP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAL3HISP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAL3HISP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAL3HISP.Location = New System.Drawing.Point(757, 471)
        Me.txtAL3HISP.Multiline = True
        Me.txtAL3HISP.Name = "txtAL3HISP"
        Me.txtAL3HISP.Size = New System.Drawing.Size(184, 20)
        Me.txtAL3HISP.TabIndex = 39
        '
        'Label35
        '
        Me.Label35.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Gray
        Me.Label35.Location = New System.Drawing.Point(433, 624)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(72, 26)
        Me.Label35.TabIndex = 413
        Me.Label35.Text = "Set defaults"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label35.UseCompatibleTextRendering = True
        Me.Label35.Visible = False
        '
        'Label34
        '
        Me.Label34.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(433, 598)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 26)
        Me.Label34.TabIndex = 412
        Me.Label34.Text = "FACTORY DEFAULTS"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.UseCompatibleTextRendering = True
        Me.Label34.Visible = False
        '
        'Label46
        '
        Me.Label46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(433, 546)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(125, 26)
        Me.Label46.TabIndex = 494
        Me.Label46.Text = "SIGNAL SMOOTHING"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(433, 572)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(100, 26)
        Me.Label44.TabIndex = 495
        Me.Label44.Text = "Smoothing value"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.UseCompatibleTextRendering = True
        '
        'lblSMOOTHVALUE
        '
        Me.lblSMOOTHVALUE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSMOOTHVALUE.AutoSize = True
        Me.lblSMOOTHVALUE.BackColor = System.Drawing.Color.LightGray
        Me.lblSMOOTHVALUE.ForeColor = System.Drawing.Color.Gray
        Me.lblSMOOTHVALUE.Location = New System.Drawing.Point(576, 575)
        Me.lblSMOOTHVALUE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSMOOTHVALUE.Name = "lblSMOOTHVALUE"
        Me.lblSMOOTHVALUE.Size = New System.Drawing.Size(175, 20)
        Me.lblSMOOTHVALUE.TabIndex = 496
        Me.lblSMOOTHVALUE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboSMOOTH
        '
        Me.comboSMOOTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboSMOOTH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboSMOOTH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSMOOTH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSMOOTH.FormattingEnabled = True
        Me.comboSMOOTH.Items.AddRange(New Object() {"LOW", "MEDIUM", "HIGH"})
        Me.comboSMOOTH.Location = New System.Drawing.Point(757, 575)
        Me.comboSMOOTH.Name = "comboSMOOTH"
        Me.comboSMOOTH.Size = New System.Drawing.Size(184, 21)
        Me.comboSMOOTH.TabIndex = 43
        '
        'btnSETDEFAULTS
        '
        Me.btnSETDEFAULTS.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSETDEFAULTS.BackColor = System.Drawing.Color.LightGray
        Me.btnSETDEFAULTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETDEFAULTS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSETDEFAULTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETDEFAULTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETDEFAULTS.ForeColor = System.Drawing.Color.Black
        Me.btnSETDEFAULTS.Location = New System.Drawing.Point(575, 626)
        Me.btnSETDEFAULTS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSETDEFAULTS.Name = "btnSETDEFAULTS"
        Me.btnSETDEFAULTS.Size = New System.Drawing.Size(177, 22)
        Me.btnSETDEFAULTS.TabIndex = 44
        Me.btnSETDEFAULTS.Text = "Confirm set defaults..."
        Me.btnSETDEFAULTS.UseCompatibleTextRendering = True
        Me.btnSETDEFAULTS.UseVisualStyleBackColor = False
        Me.btnSETDEFAULTS.Visible = False
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCLOSE.BackColor = System.Drawing.Color.LightGray
        Me.btnCLOSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLOSE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLOSE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLOSE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLOSE.ForeColor = System.Drawing.Color.Black
        Me.btnCLOSE.Location = New System.Drawing.Point(869, 741)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 53
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHELP.ForeColor = System.Drawing.Color.Black
        Me.btnHELP.Location = New System.Drawing.Point(423, 741)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(56, 22)
        Me.btnHELP.TabIndex = 50
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.Enabled = False
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(774, 741)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(87, 22)
        Me.btnAPPLY.TabIndex = 52
        Me.btnAPPLY.Text = "Apply"
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'tmrCHECKBUSY
        '
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(653, 743)
        Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
        Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
        Me.lblAPPLYCHANGES.TabIndex = 353
        Me.lblAPPLYCHANGES.Text = "Applying changes..."
        Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
        Me.lblAPPLYCHANGES.Visible = False
        '
        'btnMONITOR
        '
        Me.btnMONITOR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMONITOR.BackColor = System.Drawing.Color.LightGray
        Me.btnMONITOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMONITOR.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMONITOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMONITOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMONITOR.ForeColor = System.Drawing.Color.Black
        Me.btnMONITOR.Location = New System.Drawing.Point(12, 741)
        Me.btnMONITOR.Name = "btnMONITOR"
        Me.btnMONITOR.Size = New System.Drawing.Size(69, 22)
        Me.btnMONITOR.TabIndex = 45
        Me.btnMONITOR.Text = "Monitor..."
        Me.btnMONITOR.UseCompatibleTextRendering = True
        Me.btnMONITOR.UseVisualStyleBackColor = False
        '
        'btnCALIBRATION
        '
        Me.btnCALIBRATION.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCALIBRATION.BackColor = System.Drawing.Color.LightGray
        Me.btnCALIBRATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCALIBRATION.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCALIBRATION.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCALIBRATION.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCALIBRATION.ForeColor = System.Drawing.Color.Black
        Me.btnCALIBRATION.Location = New System.Drawing.Point(162, 741)
        Me.btnCALIBRATION.Name = "btnCALIBRATION"
        Me.btnCALIBRATION.Size = New System.Drawing.Size(73, 22)
        Me.btnCALIBRATION.TabIndex = 47
        Me.btnCALIBRATION.Text = "Field Cal..."
        Me.btnCALIBRATION.UseCompatibleTextRendering = True
        Me.btnCALIBRATION.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.DarkGray
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label36.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(0, 36)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(968, 5)
        Me.Label36.TabIndex = 358
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label41.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label41.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(968, 36)
        Me.Label41.TabIndex = 357
        Me.Label41.Text = "Parameters / Field calibration"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnSENSOR
        '
        Me.btnSENSOR.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSENSOR.BackColor = System.Drawing.Color.LightGray
        Me.btnSENSOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSENSOR.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSENSOR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSENSOR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSENSOR.ForeColor = System.Drawing.Color.Black
        Me.btnSENSOR.Location = New System.Drawing.Point(87, 741)
        Me.btnSENSOR.Name = "btnSENSOR"
        Me.btnSENSOR.Size = New System.Drawing.Size(69, 22)
        Me.btnSENSOR.TabIndex = 46
        Me.btnSENSOR.Text = "Service..."
        Me.btnSENSOR.UseCompatibleTextRendering = True
        Me.btnSENSOR.UseVisualStyleBackColor = False
        '
        'Label45
        '
        Me.Label45.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Red
        Me.Label45.Location = New System.Drawing.Point(12, 720)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 18)
        Me.Label45.TabIndex = 403
        Me.Label45.Text = "RED"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.UseCompatibleTextRendering = True
        '
        'btnCOPY
        '
        Me.btnCOPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCOPY.BackColor = System.Drawing.Color.LightGray
        Me.btnCOPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCOPY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCOPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCOPY.Location = New System.Drawing.Point(485, 741)
        Me.btnCOPY.Name = "btnCOPY"
        Me.btnCOPY.Size = New System.Drawing.Size(123, 22)
        Me.btnCOPY.TabIndex = 51
        Me.btnCOPY.Text = "Copy to clipboard"
        Me.btnCOPY.UseCompatibleTextRendering = True
        Me.btnCOPY.UseVisualStyleBackColor = False
        '
        'btnmodBUS
        '
        Me.btnmodBUS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnmodBUS.BackColor = System.Drawing.Color.LightGray
        Me.btnmodBUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnmodBUS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnmodBUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnmodBUS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnmodBUS.ForeColor = System.Drawing.Color.Black
        Me.btnmodBUS.Location = New System.Drawing.Point(241, 741)
        Me.btnmodBUS.Name = "btnmodBUS"
        Me.btnmodBUS.Size = New System.Drawing.Size(77, 22)
        Me.btnmodBUS.TabIndex = 48
        Me.btnmodBUS.Text = "modBUS..."
        Me.btnmodBUS.UseCompatibleTextRendering = True
        Me.btnmodBUS.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Gray
        Me.Label47.Location = New System.Drawing.Point(46, 720)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(104, 18)
        Me.Label47.TabIndex = 407
        Me.Label47.Text = "=  modified value"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.UseCompatibleTextRendering = True
        '
        'btnCALHISTORY
        '
        Me.btnCALHISTORY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCALHISTORY.BackColor = System.Drawing.Color.LightGray
        Me.btnCALHISTORY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCALHISTORY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCALHISTORY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCALHISTORY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCALHISTORY.ForeColor = System.Drawing.Color.Black
        Me.btnCALHISTORY.Location = New System.Drawing.Point(324, 741)
        Me.btnCALHISTORY.Name = "btnCALHISTORY"
        Me.btnCALHISTORY.Size = New System.Drawing.Size(93, 22)
        Me.btnCALHISTORY.TabIndex = 49
        Me.btnCALHISTORY.Text = "Cal. history..."
        Me.btnCALHISTORY.UseCompatibleTextRendering = True
        Me.btnCALHISTORY.UseVisualStyleBackColor = False
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(614, 736)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 354
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
        '
        'frmPARAMETERS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(968, 775)
        Me.Controls.Add(Me.btnCALHISTORY)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.btnmodBUS)
        Me.Controls.Add(Me.btnCOPY)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.btnSENSOR)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.btnCALIBRATION)
        Me.Controls.Add(Me.btnMONITOR)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmPARAMETERS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjHOURS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjMINS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.mnuFAULTSNOW.ResumeLayout(False)
        Me.mnuFAULTSNOW.PerformLayout()
        Me.mnuFAULTSUSERINPUT.ResumeLayout(False)
        Me.mnuFAULTSUSERINPUT.PerformLayout()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
