<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCALIBRATION
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCALIBRATION))
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblEXTGASVALUENOW = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblGASSOURCENOW = New System.Windows.Forms.Label()
        Me.comboGASSOURCE = New System.Windows.Forms.ComboBox()
        Me.txtGASVALUE = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblHOLD = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblNUMCYCLES = New System.Windows.Forms.Label()
        Me.comboHOLD = New System.Windows.Forms.ComboBox()
        Me.updownNUMCYCLES = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblSECS = New System.Windows.Forms.Label()
        Me.lblMINS = New System.Windows.Forms.Label()
        Me.lblHOURS = New System.Windows.Forms.Label()
        Me.lblDAY = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lblHOUROFDAY = New System.Windows.Forms.Label()
        Me.lblCALINTERVAL = New System.Windows.Forms.Label()
        Me.updownCALINTERVAL = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblMANAUTO = New System.Windows.Forms.Label()
        Me.comboMANAUTO = New System.Windows.Forms.ComboBox()
        Me.updownHOUR = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblSETTLECYCLES = New System.Windows.Forms.Label()
        Me.lblCALCYCLES = New System.Windows.Forms.Label()
        Me.txtSETTLECYCLES = New System.Windows.Forms.TextBox()
        Me.txtCALCYCLES = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.btnABORT = New System.Windows.Forms.Button()
        Me.btnSTARTCAL = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.updownNUMCYCLES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownCALINTERVAL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.updownHOUR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(146, 648)
        Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
        Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
        Me.lblAPPLYCHANGES.TabIndex = 379
        Me.lblAPPLYCHANGES.Text = "Applying changes..."
        Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
        Me.lblAPPLYCHANGES.Visible = False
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
        Me.btnHELP.Location = New System.Drawing.Point(12, 646)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(87, 22)
        Me.btnHELP.TabIndex = 9
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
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
        Me.btnCLOSE.Location = New System.Drawing.Point(450, 646)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 376
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'tmrCHECKBUSY
        '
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
        Me.Label36.Size = New System.Drawing.Size(549, 5)
        Me.Label36.TabIndex = 391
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
        Me.Label41.Size = New System.Drawing.Size(549, 36)
        Me.Label41.TabIndex = 390
        Me.Label41.Text = "Field calibration"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAPPLY
        '
        Me.btnAPPLY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAPPLY.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLY.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLY.Location = New System.Drawing.Point(264, 646)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(87, 22)
        Me.btnAPPLY.TabIndex = 393
        Me.btnAPPLY.Text = "Start..."
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblEXTGASVALUENOW, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGASSOURCENOW, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.comboGASSOURCE, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtGASVALUE, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label46, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHOLD, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNUMCYCLES, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.comboHOLD, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.updownNUMCYCLES, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSECS, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMINS, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHOURS, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDAY, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label44, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label45, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblHOUROFDAY, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALINTERVAL, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.updownCALINTERVAL, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMANAUTO, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.comboMANAUTO, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.updownHOUR, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label10, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSETTLECYCLES, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALCYCLES, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSETTLECYCLES, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCALCYCLES, 2, 19)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 20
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(525, 519)
        Me.TableLayoutPanel1.TabIndex = 400
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(3, 494)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 26)
        Me.Label19.TabIndex = 446
        Me.Label19.Text = "Calibration cycles"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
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
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(265, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 26)
        Me.Label1.TabIndex = 316
        Me.Label1.Text = "Value now"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(396, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 26)
        Me.Label3.TabIndex = 277
        Me.Label3.Text = "Adjust"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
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
        Me.Label8.Size = New System.Drawing.Size(112, 26)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "CALIBRATION GAS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(3, 78)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(130, 26)
        Me.Label13.TabIndex = 249
        Me.Label13.Text = "Ext. gas value ppm(V)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'lblEXTGASVALUENOW
        '
        Me.lblEXTGASVALUENOW.BackColor = System.Drawing.Color.LightGray
        Me.lblEXTGASVALUENOW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEXTGASVALUENOW.ForeColor = System.Drawing.Color.Gray
        Me.lblEXTGASVALUENOW.Location = New System.Drawing.Point(265, 81)
        Me.lblEXTGASVALUENOW.Margin = New System.Windows.Forms.Padding(3)
        Me.lblEXTGASVALUENOW.Name = "lblEXTGASVALUENOW"
        Me.lblEXTGASVALUENOW.Size = New System.Drawing.Size(125, 20)
        Me.lblEXTGASVALUENOW.TabIndex = 319
        Me.lblEXTGASVALUENOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(3, 52)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(66, 26)
        Me.Label29.TabIndex = 415
        Me.Label29.Text = "Gas source"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'lblGASSOURCENOW
        '
        Me.lblGASSOURCENOW.BackColor = System.Drawing.Color.LightGray
        Me.lblGASSOURCENOW.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGASSOURCENOW.ForeColor = System.Drawing.Color.Gray
        Me.lblGASSOURCENOW.Location = New System.Drawing.Point(265, 55)
        Me.lblGASSOURCENOW.Margin = New System.Windows.Forms.Padding(3)
        Me.lblGASSOURCENOW.Name = "lblGASSOURCENOW"
        Me.lblGASSOURCENOW.Size = New System.Drawing.Size(125, 20)
        Me.lblGASSOURCENOW.TabIndex = 416
        Me.lblGASSOURCENOW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboGASSOURCE
        '
        Me.comboGASSOURCE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.comboGASSOURCE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboGASSOURCE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboGASSOURCE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboGASSOURCE.FormattingEnabled = True
        Me.comboGASSOURCE.Items.AddRange(New Object() {"INTERNAL", "EXTERNAL"})
        Me.comboGASSOURCE.Location = New System.Drawing.Point(396, 55)
        Me.comboGASSOURCE.Name = "comboGASSOURCE"
        Me.comboGASSOURCE.Size = New System.Drawing.Size(126, 21)
        Me.comboGASSOURCE.TabIndex = 0
        '
        'txtGASVALUE
        '
        Me.txtGASVALUE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtGASVALUE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtGASVALUE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGASVALUE.Location = New System.Drawing.Point(396, 81)
        Me.txtGASVALUE.Multiline = True
        Me.txtGASVALUE.Name = "txtGASVALUE"
        Me.txtGASVALUE.Size = New System.Drawing.Size(126, 20)
        Me.txtGASVALUE.TabIndex = 1
        '
        'Label46
        '
        Me.Label46.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(3, 104)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(114, 26)
        Me.Label46.TabIndex = 259
        Me.Label46.Text = "ANALOG O/P HOLD"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(3, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(240, 26)
        Me.Label12.TabIndex = 250
        Me.Label12.Text = "Data hold analog o/p's during && after cal."
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'lblHOLD
        '
        Me.lblHOLD.BackColor = System.Drawing.Color.LightGray
        Me.lblHOLD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHOLD.ForeColor = System.Drawing.Color.Gray
        Me.lblHOLD.Location = New System.Drawing.Point(265, 133)
        Me.lblHOLD.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHOLD.Name = "lblHOLD"
        Me.lblHOLD.Size = New System.Drawing.Size(125, 20)
        Me.lblHOLD.TabIndex = 320
        Me.lblHOLD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(3, 156)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(244, 26)
        Me.Label11.TabIndex = 251
        Me.Label11.Text = "Num. cycles to hold analog o/p's post cal. "
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'lblNUMCYCLES
        '
        Me.lblNUMCYCLES.BackColor = System.Drawing.Color.LightGray
        Me.lblNUMCYCLES.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNUMCYCLES.ForeColor = System.Drawing.Color.Gray
        Me.lblNUMCYCLES.Location = New System.Drawing.Point(265, 159)
        Me.lblNUMCYCLES.Margin = New System.Windows.Forms.Padding(3)
        Me.lblNUMCYCLES.Name = "lblNUMCYCLES"
        Me.lblNUMCYCLES.Size = New System.Drawing.Size(125, 20)
        Me.lblNUMCYCLES.TabIndex = 321
        Me.lblNUMCYCLES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboHOLD
        '
        Me.comboHOLD.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.comboHOLD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboHOLD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboHOLD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboHOLD.FormattingEnabled = True
        Me.comboHOLD.Items.AddRange(New Object() {"ON", "OFF"})
        Me.comboHOLD.Location = New System.Drawing.Point(396, 133)
        Me.comboHOLD.Name = "comboHOLD"
        Me.comboHOLD.Size = New System.Drawing.Size(126, 21)
        Me.comboHOLD.TabIndex = 2
        '
        'updownNUMCYCLES
        '
        Me.updownNUMCYCLES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.updownNUMCYCLES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updownNUMCYCLES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.updownNUMCYCLES.Location = New System.Drawing.Point(399, 162)
        Me.updownNUMCYCLES.Margin = New System.Windows.Forms.Padding(6)
        Me.updownNUMCYCLES.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.updownNUMCYCLES.Name = "updownNUMCYCLES"
        Me.updownNUMCYCLES.Size = New System.Drawing.Size(120, 17)
        Me.updownNUMCYCLES.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(3, 364)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 26)
        Me.Label7.TabIndex = 432
        Me.Label7.Text = "Hours"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(3, 338)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 26)
        Me.Label4.TabIndex = 431
        Me.Label4.Text = "Days"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lblSECS
        '
        Me.lblSECS.BackColor = System.Drawing.Color.LightGray
        Me.lblSECS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSECS.ForeColor = System.Drawing.Color.Gray
        Me.lblSECS.Location = New System.Drawing.Point(265, 419)
        Me.lblSECS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSECS.Name = "lblSECS"
        Me.lblSECS.Size = New System.Drawing.Size(125, 20)
        Me.lblSECS.TabIndex = 438
        Me.lblSECS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMINS
        '
        Me.lblMINS.BackColor = System.Drawing.Color.LightGray
        Me.lblMINS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMINS.ForeColor = System.Drawing.Color.Gray
        Me.lblMINS.Location = New System.Drawing.Point(265, 393)
        Me.lblMINS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMINS.Name = "lblMINS"
        Me.lblMINS.Size = New System.Drawing.Size(125, 20)
        Me.lblMINS.TabIndex = 437
        Me.lblMINS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHOURS
        '
        Me.lblHOURS.BackColor = System.Drawing.Color.LightGray
        Me.lblHOURS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHOURS.ForeColor = System.Drawing.Color.Gray
        Me.lblHOURS.Location = New System.Drawing.Point(265, 367)
        Me.lblHOURS.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHOURS.Name = "lblHOURS"
        Me.lblHOURS.Size = New System.Drawing.Size(125, 20)
        Me.lblHOURS.TabIndex = 436
        Me.lblHOURS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDAY
        '
        Me.lblDAY.BackColor = System.Drawing.Color.LightGray
        Me.lblDAY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDAY.ForeColor = System.Drawing.Color.Gray
        Me.lblDAY.Location = New System.Drawing.Point(265, 341)
        Me.lblDAY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDAY.Name = "lblDAY"
        Me.lblDAY.Size = New System.Drawing.Size(125, 20)
        Me.lblDAY.TabIndex = 435
        Me.lblDAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(3, 312)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(200, 26)
        Me.Label6.TabIndex = 430
        Me.Label6.Text = "NEXT CALIBRATION COUNTDOWN"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(3, 286)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(238, 26)
        Me.Label44.TabIndex = 261
        Me.Label44.Text = "Hour of day to start calibration (24 hour)"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(3, 260)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(154, 26)
        Me.Label45.TabIndex = 260
        Me.Label45.Text = "Calibration interval (days)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.UseCompatibleTextRendering = True
        '
        'lblHOUROFDAY
        '
        Me.lblHOUROFDAY.BackColor = System.Drawing.Color.LightGray
        Me.lblHOUROFDAY.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHOUROFDAY.ForeColor = System.Drawing.Color.Gray
        Me.lblHOUROFDAY.Location = New System.Drawing.Point(265, 289)
        Me.lblHOUROFDAY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHOUROFDAY.Name = "lblHOUROFDAY"
        Me.lblHOUROFDAY.Size = New System.Drawing.Size(125, 20)
        Me.lblHOUROFDAY.TabIndex = 324
        Me.lblHOUROFDAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALINTERVAL
        '
        Me.lblCALINTERVAL.BackColor = System.Drawing.Color.LightGray
        Me.lblCALINTERVAL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCALINTERVAL.ForeColor = System.Drawing.Color.Gray
        Me.lblCALINTERVAL.Location = New System.Drawing.Point(265, 263)
        Me.lblCALINTERVAL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALINTERVAL.Name = "lblCALINTERVAL"
        Me.lblCALINTERVAL.Size = New System.Drawing.Size(125, 20)
        Me.lblCALINTERVAL.TabIndex = 323
        Me.lblCALINTERVAL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'updownCALINTERVAL
        '
        Me.updownCALINTERVAL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.updownCALINTERVAL.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updownCALINTERVAL.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.updownCALINTERVAL.Location = New System.Drawing.Point(399, 266)
        Me.updownCALINTERVAL.Margin = New System.Windows.Forms.Padding(6)
        Me.updownCALINTERVAL.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.updownCALINTERVAL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.updownCALINTERVAL.Name = "updownCALINTERVAL"
        Me.updownCALINTERVAL.Size = New System.Drawing.Size(120, 17)
        Me.updownCALINTERVAL.TabIndex = 5
        Me.updownCALINTERVAL.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(3, 234)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 26)
        Me.Label17.TabIndex = 271
        Me.Label17.Text = "AUTOMATIC CALIBRATION"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(3, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(141, 26)
        Me.Label2.TabIndex = 440
        Me.Label2.Text = "CALIBRATION TRIGGER"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(3, 208)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(122, 26)
        Me.Label15.TabIndex = 441
        Me.Label15.Text = "Manual or automatic"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'lblMANAUTO
        '
        Me.lblMANAUTO.BackColor = System.Drawing.Color.LightGray
        Me.lblMANAUTO.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMANAUTO.ForeColor = System.Drawing.Color.Gray
        Me.lblMANAUTO.Location = New System.Drawing.Point(265, 211)
        Me.lblMANAUTO.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMANAUTO.Name = "lblMANAUTO"
        Me.lblMANAUTO.Size = New System.Drawing.Size(125, 20)
        Me.lblMANAUTO.TabIndex = 442
        Me.lblMANAUTO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboMANAUTO
        '
        Me.comboMANAUTO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.comboMANAUTO.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboMANAUTO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboMANAUTO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboMANAUTO.FormattingEnabled = True
        Me.comboMANAUTO.Items.AddRange(New Object() {"MANUAL", "AUTOMATIC"})
        Me.comboMANAUTO.Location = New System.Drawing.Point(396, 211)
        Me.comboMANAUTO.Name = "comboMANAUTO"
        Me.comboMANAUTO.Size = New System.Drawing.Size(126, 21)
        Me.comboMANAUTO.TabIndex = 4
        '
        'updownHOUR
        '
        Me.updownHOUR.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.updownHOUR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updownHOUR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.updownHOUR.Location = New System.Drawing.Point(399, 292)
        Me.updownHOUR.Margin = New System.Windows.Forms.Padding(6)
        Me.updownHOUR.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.updownHOUR.Name = "updownHOUR"
        Me.updownHOUR.Size = New System.Drawing.Size(120, 17)
        Me.updownHOUR.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(3, 390)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 26)
        Me.Label9.TabIndex = 433
        Me.Label9.Text = "Minutes"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(3, 416)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 26)
        Me.Label10.TabIndex = 434
        Me.Label10.Text = "Seconds"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(3, 442)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 26)
        Me.Label16.TabIndex = 444
        Me.Label16.Text = "CYCLES"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Gray
        Me.Label18.Location = New System.Drawing.Point(3, 468)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 26)
        Me.Label18.TabIndex = 445
        Me.Label18.Text = "Settling cycles"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'lblSETTLECYCLES
        '
        Me.lblSETTLECYCLES.BackColor = System.Drawing.Color.LightGray
        Me.lblSETTLECYCLES.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSETTLECYCLES.ForeColor = System.Drawing.Color.Gray
        Me.lblSETTLECYCLES.Location = New System.Drawing.Point(265, 471)
        Me.lblSETTLECYCLES.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSETTLECYCLES.Name = "lblSETTLECYCLES"
        Me.lblSETTLECYCLES.Size = New System.Drawing.Size(125, 20)
        Me.lblSETTLECYCLES.TabIndex = 447
        Me.lblSETTLECYCLES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALCYCLES
        '
        Me.lblCALCYCLES.BackColor = System.Drawing.Color.LightGray
        Me.lblCALCYCLES.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCALCYCLES.ForeColor = System.Drawing.Color.Gray
        Me.lblCALCYCLES.Location = New System.Drawing.Point(265, 497)
        Me.lblCALCYCLES.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALCYCLES.Name = "lblCALCYCLES"
        Me.lblCALCYCLES.Size = New System.Drawing.Size(125, 20)
        Me.lblCALCYCLES.TabIndex = 448
        Me.lblCALCYCLES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSETTLECYCLES
        '
        Me.txtSETTLECYCLES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtSETTLECYCLES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSETTLECYCLES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSETTLECYCLES.Location = New System.Drawing.Point(396, 471)
        Me.txtSETTLECYCLES.Multiline = True
        Me.txtSETTLECYCLES.Name = "txtSETTLECYCLES"
        Me.txtSETTLECYCLES.Size = New System.Drawing.Size(126, 20)
        Me.txtSETTLECYCLES.TabIndex = 7
        '
        'txtCALCYCLES
        '
        Me.txtCALCYCLES.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCALCYCLES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCALCYCLES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCALCYCLES.Location = New System.Drawing.Point(396, 497)
        Me.txtCALCYCLES.Multiline = True
        Me.txtCALCYCLES.Name = "txtCALCYCLES"
        Me.txtCALCYCLES.Size = New System.Drawing.Size(126, 20)
        Me.txtCALCYCLES.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(277, 587)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 18)
        Me.Label5.TabIndex = 401
        Me.Label5.Text = "RED"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(311, 587)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 18)
        Me.Label14.TabIndex = 402
        Me.Label14.Text = "=  modified value"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(108, 641)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 380
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
        '
        'btnABORT
        '
        Me.btnABORT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnABORT.BackColor = System.Drawing.Color.LightGray
        Me.btnABORT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnABORT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnABORT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnABORT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnABORT.ForeColor = System.Drawing.Color.Black
        Me.btnABORT.Location = New System.Drawing.Point(357, 646)
        Me.btnABORT.Name = "btnABORT"
        Me.btnABORT.Size = New System.Drawing.Size(87, 22)
        Me.btnABORT.TabIndex = 403
        Me.btnABORT.Text = "Abort..."
        Me.btnABORT.UseCompatibleTextRendering = True
        Me.btnABORT.UseVisualStyleBackColor = False
        '
        'btnSTARTCAL
        '
        Me.btnSTARTCAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSTARTCAL.BackColor = System.Drawing.Color.LightGray
        Me.btnSTARTCAL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSTARTCAL.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSTARTCAL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSTARTCAL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSTARTCAL.ForeColor = System.Drawing.Color.Black
        Me.btnSTARTCAL.Location = New System.Drawing.Point(12, 618)
        Me.btnSTARTCAL.Name = "btnSTARTCAL"
        Me.btnSTARTCAL.Size = New System.Drawing.Size(87, 22)
        Me.btnSTARTCAL.TabIndex = 404
        Me.btnSTARTCAL.Text = "OLD start"
        Me.btnSTARTCAL.UseCompatibleTextRendering = True
        Me.btnSTARTCAL.UseVisualStyleBackColor = False
        Me.btnSTARTCAL.Visible = False
        '
        'frmCALIBRATION
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(549, 680)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.btnSTARTCAL)
        Me.Controls.Add(Me.btnABORT)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCALIBRATION"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.updownNUMCYCLES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownCALINTERVAL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.updownHOUR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picSPINNER As System.Windows.Forms.PictureBox
    Friend WithEvents lblAPPLYCHANGES As System.Windows.Forms.Label
    Friend WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents tmrCHECKBUSY As System.Windows.Forms.Timer
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents btnAPPLY As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblNUMCYCLES As System.Windows.Forms.Label
    Friend WithEvents lblHOLD As System.Windows.Forms.Label
    Friend WithEvents lblEXTGASVALUENOW As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblGASSOURCENOW As System.Windows.Forms.Label
    Friend WithEvents comboGASSOURCE As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents lblHOUROFDAY As System.Windows.Forms.Label
    Friend WithEvents lblCALINTERVAL As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtGASVALUE As System.Windows.Forms.TextBox
    Friend WithEvents comboHOLD As System.Windows.Forms.ComboBox
    Friend WithEvents updownNUMCYCLES As System.Windows.Forms.NumericUpDown
    Friend WithEvents updownCALINTERVAL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblDAY As System.Windows.Forms.Label
    Friend WithEvents lblHOURS As System.Windows.Forms.Label
    Friend WithEvents lblMINS As System.Windows.Forms.Label
    Friend WithEvents lblSECS As System.Windows.Forms.Label
    Friend WithEvents updownHOUR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblMANAUTO As System.Windows.Forms.Label
    Friend WithEvents comboMANAUTO As System.Windows.Forms.ComboBox
    Friend WithEvents btnABORT As System.Windows.Forms.Button
    Friend WithEvents btnSTARTCAL As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblSETTLECYCLES As System.Windows.Forms.Label
    Friend WithEvents lblCALCYCLES As System.Windows.Forms.Label
    Friend WithEvents txtSETTLECYCLES As System.Windows.Forms.TextBox
    Friend WithEvents txtCALCYCLES As System.Windows.Forms.TextBox
End Class
