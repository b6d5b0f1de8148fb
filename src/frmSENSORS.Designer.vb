Partial Class frmSENSORS
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSENSORS))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblMFC_SPAN = New System.Windows.Forms.Label()
        Me.lblMFCSPAN = New System.Windows.Forms.Label()
        Me.txtMFCSPAN = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnCLEARCHANGES = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtREF1 = New System.Windows.Forms.TextBox()
        Me.txtREF2 = New System.Windows.Forms.TextBox()
        Me.txtREF3 = New System.Windows.Forms.TextBox()
        Me.txtREF4 = New System.Windows.Forms.TextBox()
        Me.txtREF5 = New System.Windows.Forms.TextBox()
        Me.txtREF6 = New System.Windows.Forms.TextBox()
        Me.txtREF7 = New System.Windows.Forms.TextBox()
        Me.txtREF8 = New System.Windows.Forms.TextBox()
        Me.txtREF9 = New System.Windows.Forms.TextBox()
        Me.txtREF10 = New System.Windows.Forms.TextBox()
        Me.txtREF11 = New System.Windows.Forms.TextBox()
        Me.txtREF12 = New System.Windows.Forms.TextBox()
        Me.txtDF1 = New System.Windows.Forms.TextBox()
        Me.txtDF2 = New System.Windows.Forms.TextBox()
        Me.txtDF3 = New System.Windows.Forms.TextBox()
        Me.txtDF4 = New System.Windows.Forms.TextBox()
        Me.txtDF5 = New System.Windows.Forms.TextBox()
        Me.txtDF6 = New System.Windows.Forms.TextBox()
        Me.txtDF7 = New System.Windows.Forms.TextBox()
        Me.txtDF8 = New System.Windows.Forms.TextBox()
        Me.txtDF9 = New System.Windows.Forms.TextBox()
        Me.txtDF10 = New System.Windows.Forms.TextBox()
        Me.txtDF11 = New System.Windows.Forms.TextBox()
        Me.txtDF12 = New System.Windows.Forms.TextBox()
        Me.lblMFC_Flow = New System.Windows.Forms.Label()
        Me.lblMFCFLOWSP = New System.Windows.Forms.Label()
        Me.txtMFCFLOW = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblINTMOISTGEN = New System.Windows.Forms.Label()
        Me.txtINTMOISTGEN = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOVENSP = New System.Windows.Forms.Label()
        Me.updownOVENSP = New System.Windows.Forms.NumericUpDown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblCALDAY = New System.Windows.Forms.Label()
        Me.adjDAY = New System.Windows.Forms.NumericUpDown()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblCALMONTH = New System.Windows.Forms.Label()
        Me.comboMONTH = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCALYEAR = New System.Windows.Forms.Label()
        Me.adjYEAR = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblSAMPLEPHASE = New System.Windows.Forms.Label()
        Me.txtSAMPLEPHASETIME = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblREFPHASE = New System.Windows.Forms.Label()
        Me.txtRFPHASETIME = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblSETTLINGCYC = New System.Windows.Forms.Label()
        Me.txtSETTLECYCLES = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lblCALCYCLES = New System.Windows.Forms.Label()
        Me.txtCALCYCLES = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblCALCELLPRES = New System.Windows.Forms.Label()
        Me.txtCALCELLPRESSURE = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblMOISTGENLIFE = New System.Windows.Forms.Label()
        Me.btnRESETMOISTGEN = New System.Windows.Forms.Button()
        Me.lblDRYERCAPACITY = New System.Windows.Forms.Label()
        Me.btnRESETCDRYER = New System.Windows.Forms.Button()
        Me.lblSENSCORRECTION = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSENCORRECT = New System.Windows.Forms.TextBox()
        Me.txtCLEARCHANGES = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnSETDEFAULTS = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.lblAPPLYCHANGES = New System.Windows.Forms.Label()
        Me.btnAPPLY = New System.Windows.Forms.Button()
        Me.tmrCHECKBUSY = New System.Windows.Forms.Timer(Me.components)
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnCOPY = New System.Windows.Forms.Button()
        Me.picSPINNER = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.updownOVENSP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.DarkGray
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 36)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(769, 5)
        Me.Label1.TabIndex = 228
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(769, 36)
        Me.Label10.TabIndex = 227
        Me.Label10.Text = "Sensor settings"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.83394!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.17742!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.23618!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 7.395491!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.40743!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 19.94954!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMFC_SPAN, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMFCSPAN, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtMFCSPAN, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCLEARCHANGES, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF1, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF2, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF3, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF4, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF5, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF6, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF7, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF8, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF9, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF10, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF11, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtREF12, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF1, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF2, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF3, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF4, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF5, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF6, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF7, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF8, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF9, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF10, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF11, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtDF12, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMFC_Flow, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMFCFLOWSP, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtMFCFLOW, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblINTMOISTGEN, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtINTMOISTGEN, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblOVENSP, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.updownOVENSP, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label33, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALDAY, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.adjDAY, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label29, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMONTH, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.comboMONTH, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALYEAR, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.adjYEAR, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSAMPLEPHASE, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSAMPLEPHASETIME, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.lblREFPHASE, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.txtRFPHASETIME, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSETTLINGCYC, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSETTLECYCLES, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALCYCLES, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCALCYCLES, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALCELLPRES, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCALCELLPRESSURE, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label16, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMOISTGENLIFE, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRESETMOISTGEN, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDRYERCAPACITY, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.btnRESETCDRYER, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSENSCORRECTION, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label22, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.txtSENCORRECT, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCLEARCHANGES, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSETDEFAULTS, 1, 19)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 21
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(745, 528)
        Me.TableLayoutPanel1.TabIndex = 277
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
        'Label38
        '
        Me.Label38.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(210, 0)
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
        Me.Label2.Location = New System.Drawing.Point(308, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 26)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Adjust"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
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
        Me.Label8.Size = New System.Drawing.Size(62, 26)
        Me.Label8.TabIndex = 248
        Me.Label8.Text = "SETTINGS"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.UseCompatibleTextRendering = True
        '
        'lblMFC_SPAN
        '
        Me.lblMFC_SPAN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMFC_SPAN.AutoSize = True
        Me.lblMFC_SPAN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFC_SPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblMFC_SPAN.Location = New System.Drawing.Point(3, 52)
        Me.lblMFC_SPAN.Name = "lblMFC_SPAN"
        Me.lblMFC_SPAN.Size = New System.Drawing.Size(104, 26)
        Me.lblMFC_SPAN.TabIndex = 249
        Me.lblMFC_SPAN.Text = "MFC span (ml/m)"
        Me.lblMFC_SPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMFC_SPAN.UseCompatibleTextRendering = True
        '
        'lblMFCSPAN
        '
        Me.lblMFCSPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMFCSPAN.AutoSize = True
        Me.lblMFCSPAN.BackColor = System.Drawing.Color.LightGray
        Me.lblMFCSPAN.ForeColor = System.Drawing.Color.Gray
        Me.lblMFCSPAN.Location = New System.Drawing.Point(210, 55)
        Me.lblMFCSPAN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMFCSPAN.Name = "lblMFCSPAN"
        Me.lblMFCSPAN.Size = New System.Drawing.Size(92, 20)
        Me.lblMFCSPAN.TabIndex = 319
        Me.lblMFCSPAN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMFCSPAN
        '
        Me.txtMFCSPAN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMFCSPAN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMFCSPAN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMFCSPAN.ForeColor = System.Drawing.Color.Black
        Me.txtMFCSPAN.Location = New System.Drawing.Point(308, 55)
        Me.txtMFCSPAN.Multiline = True
        Me.txtMFCSPAN.Name = "txtMFCSPAN"
        Me.txtMFCSPAN.Size = New System.Drawing.Size(85, 20)
        Me.txtMFCSPAN.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(454, 26)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(124, 26)
        Me.Label18.TabIndex = 465
        Me.Label18.Text = "CALIBRATION TABLE"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label18.UseCompatibleTextRendering = True
        '
        'btnCLEARCHANGES
        '
        Me.btnCLEARCHANGES.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnCLEARCHANGES, 2)
        Me.btnCLEARCHANGES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCLEARCHANGES.Enabled = False
        Me.btnCLEARCHANGES.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCLEARCHANGES.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCLEARCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCLEARCHANGES.ForeColor = System.Drawing.Color.Black
        Me.btnCLEARCHANGES.Location = New System.Drawing.Point(453, 392)
        Me.btnCLEARCHANGES.Margin = New System.Windows.Forms.Padding(2)
        Me.btnCLEARCHANGES.Name = "btnCLEARCHANGES"
        Me.btnCLEARCHANGES.Size = New System.Drawing.Size(290, 22)
        Me.btnCLEARCHANGES.TabIndex = 39
        Me.btnCLEARCHANGES.Text = "Clear my changes in the above table"
        Me.btnCLEARCHANGES.UseCompatibleTextRendering = True
        Me.btnCLEARCHANGES.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(598, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 26)
        Me.Label12.TabIndex = 436
        Me.Label12.Text = "DeltaF"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(454, 52)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 26)
        Me.Label13.TabIndex = 437
        Me.Label13.Text = "Ref"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'txtREF1
        '
        Me.txtREF1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF1.ForeColor = System.Drawing.Color.Black
        Me.txtREF1.Location = New System.Drawing.Point(454, 81)
        Me.txtREF1.Multiline = True
        Me.txtREF1.Name = "txtREF1"
        Me.txtREF1.Size = New System.Drawing.Size(138, 20)
        Me.txtREF1.TabIndex = 15
        '
        'txtREF2
        '
        Me.txtREF2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF2.ForeColor = System.Drawing.Color.Black
        Me.txtREF2.Location = New System.Drawing.Point(454, 107)
        Me.txtREF2.Multiline = True
        Me.txtREF2.Name = "txtREF2"
        Me.txtREF2.Size = New System.Drawing.Size(138, 20)
        Me.txtREF2.TabIndex = 16
        '
        'txtREF3
        '
        Me.txtREF3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF3.ForeColor = System.Drawing.Color.Black
        Me.txtREF3.Location = New System.Drawing.Point(454, 133)
        Me.txtREF3.Multiline = True
        Me.txtREF3.Name = "txtREF3"
        Me.txtREF3.Size = New System.Drawing.Size(138, 20)
        Me.txtREF3.TabIndex = 17
        '
        'txtREF4
        '
        Me.txtREF4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF4.ForeColor = System.Drawing.Color.Black
        Me.txtREF4.Location = New System.Drawing.Point(454, 159)
        Me.txtREF4.Multiline = True
        Me.txtREF4.Name = "txtREF4"
        Me.txtREF4.Size = New System.Drawing.Size(138, 20)
        Me.txtREF4.TabIndex = 18
        '
        'txtREF5
        '
        Me.txtREF5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF5.ForeColor = System.Drawing.Color.Black
        Me.txtREF5.Location = New System.Drawing.Point(454, 185)
        Me.txtREF5.Multiline = True
        Me.txtREF5.Name = "txtREF5"
        Me.txtREF5.Size = New System.Drawing.Size(138, 20)
        Me.txtREF5.TabIndex = 19
        '
        'txtREF6
        '
        Me.txtREF6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF6.ForeColor = System.Drawing.Color.Black
        Me.txtREF6.Location = New System.Drawing.Point(454, 211)
        Me.txtREF6.Multiline = True
        Me.txtREF6.Name = "txtREF6"
        Me.txtREF6.Size = New System.Drawing.Size(138, 20)
        Me.txtREF6.TabIndex = 20
        '
        'txtREF7
        '
        Me.txtREF7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF7.ForeColor = System.Drawing.Color.Black
        Me.txtREF7.Location = New System.Drawing.Point(454, 237)
        Me.txtREF7.Multiline = True
        Me.txtREF7.Name = "txtREF7"
        Me.txtREF7.Size = New System.Drawing.Size(138, 20)
        Me.txtREF7.TabIndex = 21
        '
        'txtREF8
        '
        Me.txtREF8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF8.ForeColor = System.Drawing.Color.Black
        Me.txtREF8.Location = New System.Drawing.Point(454, 263)
        Me.txtREF8.Multiline = True
        Me.txtREF8.Name = "txtREF8"
        Me.txtREF8.Size = New System.Drawing.Size(138, 20)
        Me.txtREF8.TabIndex = 22
        '
        'txtREF9
        '
        Me.txtREF9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF9.ForeColor = System.Drawing.Color.Black
        Me.txtREF9.Location = New System.Drawing.Point(454, 289)
        Me.txtREF9.Multiline = True
        Me.txtREF9.Name = "txtREF9"
        Me.txtREF9.Size = New System.Drawing.Size(138, 20)
        Me.txtREF9.TabIndex = 23
        '
        'txtREF10
        '
        Me.txtREF10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF10.ForeColor = System.Drawing.Color.Black
        Me.txtREF10.Location = New System.Drawing.Point(454, 315)
        Me.txtREF10.Multiline = True
        Me.txtREF10.Name = "txtREF10"
        Me.txtREF10.Size = New System.Drawing.Size(138, 20)
        Me.txtREF10.TabIndex = 24
        '
        'txtREF11
        '
        Me.txtREF11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF11.ForeColor = System.Drawing.Color.Black
        Me.txtREF11.Location = New System.Drawing.Point(454, 341)
        Me.txtREF11.Multiline = True
        Me.txtREF11.Name = "txtREF11"
        Me.txtREF11.Size = New System.Drawing.Size(138, 20)
        Me.txtREF11.TabIndex = 25
        '
        'txtREF12
        '
        Me.txtREF12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtREF12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtREF12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtREF12.ForeColor = System.Drawing.Color.Black
        Me.txtREF12.Location = New System.Drawing.Point(454, 367)
        Me.txtREF12.Multiline = True
        Me.txtREF12.Name = "txtREF12"
        Me.txtREF12.Size = New System.Drawing.Size(138, 20)
        Me.txtREF12.TabIndex = 26
        '
        'txtDF1
        '
        Me.txtDF1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF1.ForeColor = System.Drawing.Color.Black
        Me.txtDF1.Location = New System.Drawing.Point(598, 81)
        Me.txtDF1.Multiline = True
        Me.txtDF1.Name = "txtDF1"
        Me.txtDF1.Size = New System.Drawing.Size(144, 20)
        Me.txtDF1.TabIndex = 27
        '
        'txtDF2
        '
        Me.txtDF2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF2.ForeColor = System.Drawing.Color.Black
        Me.txtDF2.Location = New System.Drawing.Point(598, 107)
        Me.txtDF2.Multiline = True
        Me.txtDF2.Name = "txtDF2"
        Me.txtDF2.Size = New System.Drawing.Size(144, 20)
        Me.txtDF2.TabIndex = 28
        '
        'txtDF3
        '
        Me.txtDF3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF3.ForeColor = System.Drawing.Color.Black
        Me.txtDF3.Location = New System.Drawing.Point(598, 133)
        Me.txtDF3.Multiline = True
        Me.txtDF3.Name = "txtDF3"
        Me.txtDF3.Size = New System.Drawing.Size(144, 20)
        Me.txtDF3.TabIndex = 29
        '
        'txtDF4
        '
        Me.txtDF4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF4.ForeColor = System.Drawing.Color.Black
        Me.txtDF4.Location = New System.Drawing.Point(598, 159)
        Me.txtDF4.Multiline = True
        Me.txtDF4.Name = "txtDF4"
        Me.txtDF4.Size = New System.Drawing.Size(144, 20)
        Me.txtDF4.TabIndex = 30
        '
        'txtDF5
        '
        Me.txtDF5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF5.ForeColor = System.Drawing.Color.Black
        Me.txtDF5.Location = New System.Drawing.Point(598, 185)
        Me.txtDF5.Multiline = True
        Me.txtDF5.Name = "txtDF5"
        Me.txtDF5.Size = New System.Drawing.Size(144, 20)
        Me.txtDF5.TabIndex = 31
        '
        'txtDF6
        '
        Me.txtDF6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF6.ForeColor = System.Drawing.Color.Black
        Me.txtDF6.Location = New System.Drawing.Point(598, 211)
        Me.txtDF6.Multiline = True
        Me.txtDF6.Name = "txtDF6"
        Me.txtDF6.Size = New System.Drawing.Size(144, 20)
        Me.txtDF6.TabIndex = 32
        '
        'txtDF7
        '
        Me.txtDF7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF7.ForeColor = System.Drawing.Color.Black
        Me.txtDF7.Location = New System.Drawing.Point(598, 237)
        Me.txtDF7.Multiline = True
        Me.txtDF7.Name = "txtDF7"
        Me.txtDF7.Size = New System.Drawing.Size(144, 20)
        Me.txtDF7.TabIndex = 33
        '
        'txtDF8
        '
        Me.txtDF8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF8.ForeColor = System.Drawing.Color.Black
        Me.txtDF8.Location = New System.Drawing.Point(598, 263)
        Me.txtDF8.Multiline = True
        Me.txtDF8.Name = "txtDF8"
        Me.txtDF8.Size = New System.Drawing.Size(144, 20)
        Me.txtDF8.TabIndex = 34
        '
        'txtDF9
        '
        Me.txtDF9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF9.ForeColor = System.Drawing.Color.Black
        Me.txtDF9.Location = New System.Drawing.Point(598, 289)
        Me.txtDF9.Multiline = True
        Me.txtDF9.Name = "txtDF9"
        Me.txtDF9.Size = New System.Drawing.Size(144, 20)
        Me.txtDF9.TabIndex = 35
        '
        'txtDF10
        '
        Me.txtDF10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF10.ForeColor = System.Drawing.Color.Black
        Me.txtDF10.Location = New System.Drawing.Point(598, 315)
        Me.txtDF10.Multiline = True
        Me.txtDF10.Name = "txtDF10"
        Me.txtDF10.Size = New System.Drawing.Size(144, 20)
        Me.txtDF10.TabIndex = 36
        '
        'txtDF11
        '
        Me.txtDF11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF11.ForeColor = System.Drawing.Color.Black
        Me.txtDF11.Location = New System.Drawing.Point(598, 341)
        Me.txtDF11.Multiline = True
        Me.txtDF11.Name = "txtDF11"
        Me.txtDF11.Size = New System.Drawing.Size(144, 20)
        Me.txtDF11.TabIndex = 37
        '
        'txtDF12
        '
        Me.txtDF12.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtDF12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDF12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDF12.ForeColor = System.Drawing.Color.Black
        Me.txtDF12.Location = New System.Drawing.Point(598, 367)
        Me.txtDF12.Multiline = True
        Me.txtDF12.Name = "txtDF12"
        Me.txtDF12.Size = New System.Drawing.Size(144, 20)
        Me.txtDF12.TabIndex = 38
        '
        'lblMFC_Flow
        '
        Me.lblMFC_Flow.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMFC_Flow.AutoSize = True
        Me.lblMFC_Flow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMFC_Flow.ForeColor = System.Drawing.Color.Gray
        Me.lblMFC_Flow.Location = New System.Drawing.Point(3, 78)
        Me.lblMFC_Flow.Name = "lblMFC_Flow"
        Me.lblMFC_Flow.Size = New System.Drawing.Size(125, 26)
        Me.lblMFC_Flow.TabIndex = 251
        Me.lblMFC_Flow.Text = "MFC flow s/p (ml/m)"
        Me.lblMFC_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMFC_Flow.UseCompatibleTextRendering = True
        '
        'lblMFCFLOWSP
        '
        Me.lblMFCFLOWSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMFCFLOWSP.AutoSize = True
        Me.lblMFCFLOWSP.BackColor = System.Drawing.Color.LightGray
        Me.lblMFCFLOWSP.ForeColor = System.Drawing.Color.Gray
        Me.lblMFCFLOWSP.Location = New System.Drawing.Point(210, 81)
        Me.lblMFCFLOWSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMFCFLOWSP.Name = "lblMFCFLOWSP"
        Me.lblMFCFLOWSP.Size = New System.Drawing.Size(92, 20)
        Me.lblMFCFLOWSP.TabIndex = 321
        Me.lblMFCFLOWSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtMFCFLOW
        '
        Me.txtMFCFLOW.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMFCFLOW.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtMFCFLOW.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMFCFLOW.ForeColor = System.Drawing.Color.Black
        Me.txtMFCFLOW.Location = New System.Drawing.Point(308, 81)
        Me.txtMFCFLOW.Multiline = True
        Me.txtMFCFLOW.Name = "txtMFCFLOW"
        Me.txtMFCFLOW.Size = New System.Drawing.Size(85, 20)
        Me.txtMFCFLOW.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(3, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(146, 26)
        Me.Label9.TabIndex = 252
        Me.Label9.Text = "Int. moisture gen. (ppm)"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.UseCompatibleTextRendering = True
        '
        'lblINTMOISTGEN
        '
        Me.lblINTMOISTGEN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblINTMOISTGEN.AutoSize = True
        Me.lblINTMOISTGEN.BackColor = System.Drawing.Color.LightGray
        Me.lblINTMOISTGEN.ForeColor = System.Drawing.Color.Gray
        Me.lblINTMOISTGEN.Location = New System.Drawing.Point(210, 107)
        Me.lblINTMOISTGEN.Margin = New System.Windows.Forms.Padding(3)
        Me.lblINTMOISTGEN.Name = "lblINTMOISTGEN"
        Me.lblINTMOISTGEN.Size = New System.Drawing.Size(92, 20)
        Me.lblINTMOISTGEN.TabIndex = 322
        Me.lblINTMOISTGEN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtINTMOISTGEN
        '
        Me.txtINTMOISTGEN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtINTMOISTGEN.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtINTMOISTGEN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtINTMOISTGEN.ForeColor = System.Drawing.Color.Black
        Me.txtINTMOISTGEN.Location = New System.Drawing.Point(308, 107)
        Me.txtINTMOISTGEN.Multiline = True
        Me.txtINTMOISTGEN.Name = "txtINTMOISTGEN"
        Me.txtINTMOISTGEN.Size = New System.Drawing.Size(85, 20)
        Me.txtINTMOISTGEN.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(3, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 26)
        Me.Label3.TabIndex = 253
        Me.Label3.Text = "Oven s/p (°C)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'lblOVENSP
        '
        Me.lblOVENSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOVENSP.AutoSize = True
        Me.lblOVENSP.BackColor = System.Drawing.Color.LightGray
        Me.lblOVENSP.ForeColor = System.Drawing.Color.Gray
        Me.lblOVENSP.Location = New System.Drawing.Point(210, 133)
        Me.lblOVENSP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOVENSP.Name = "lblOVENSP"
        Me.lblOVENSP.Size = New System.Drawing.Size(92, 20)
        Me.lblOVENSP.TabIndex = 330
        Me.lblOVENSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'updownOVENSP
        '
        Me.updownOVENSP.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.updownOVENSP.BackColor = System.Drawing.Color.WhiteSmoke
        Me.updownOVENSP.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.updownOVENSP.ForeColor = System.Drawing.Color.Black
        Me.updownOVENSP.Location = New System.Drawing.Point(308, 133)
        Me.updownOVENSP.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.updownOVENSP.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.updownOVENSP.Name = "updownOVENSP"
        Me.updownOVENSP.Size = New System.Drawing.Size(85, 17)
        Me.updownOVENSP.TabIndex = 3
        Me.updownOVENSP.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Gray
        Me.Label33.Location = New System.Drawing.Point(3, 156)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(131, 26)
        Me.Label33.TabIndex = 418
        Me.Label33.Text = "Calibration date - DAY"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label33.UseCompatibleTextRendering = True
        '
        'lblCALDAY
        '
        Me.lblCALDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALDAY.AutoSize = True
        Me.lblCALDAY.BackColor = System.Drawing.Color.LightGray
        Me.lblCALDAY.ForeColor = System.Drawing.Color.Gray
        Me.lblCALDAY.Location = New System.Drawing.Point(210, 159)
        Me.lblCALDAY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALDAY.Name = "lblCALDAY"
        Me.lblCALDAY.Size = New System.Drawing.Size(92, 20)
        Me.lblCALDAY.TabIndex = 419
        Me.lblCALDAY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjDAY
        '
        Me.adjDAY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjDAY.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjDAY.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjDAY.ForeColor = System.Drawing.Color.Black
        Me.adjDAY.Location = New System.Drawing.Point(308, 159)
        Me.adjDAY.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.adjDAY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.adjDAY.Name = "adjDAY"
        Me.adjDAY.Size = New System.Drawing.Size(85, 17)
        Me.adjDAY.TabIndex = 4
        Me.adjDAY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(3, 182)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(150, 26)
        Me.Label29.TabIndex = 415
        Me.Label29.Text = "Calibration date - MONTH"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.UseCompatibleTextRendering = True
        '
        'lblCALMONTH
        '
        Me.lblCALMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMONTH.AutoSize = True
        Me.lblCALMONTH.BackColor = System.Drawing.Color.LightGray
        Me.lblCALMONTH.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMONTH.Location = New System.Drawing.Point(210, 185)
        Me.lblCALMONTH.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMONTH.Name = "lblCALMONTH"
        Me.lblCALMONTH.Size = New System.Drawing.Size(92, 20)
        Me.lblCALMONTH.TabIndex = 416
        Me.lblCALMONTH.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'comboMONTH
        '
        Me.comboMONTH.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboMONTH.BackColor = System.Drawing.Color.WhiteSmoke
        Me.comboMONTH.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboMONTH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboMONTH.ForeColor = System.Drawing.Color.Black
        Me.comboMONTH.FormattingEnabled = True
        Me.comboMONTH.Items.AddRange(New Object() {"Jan", "Feb", "Mar", "Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec"})
        Me.comboMONTH.Location = New System.Drawing.Point(308, 185)
        Me.comboMONTH.Name = "comboMONTH"
        Me.comboMONTH.Size = New System.Drawing.Size(85, 21)
        Me.comboMONTH.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(3, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(137, 26)
        Me.Label7.TabIndex = 423
        Me.Label7.Text = "Calibration date - YEAR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.UseCompatibleTextRendering = True
        '
        'lblCALYEAR
        '
        Me.lblCALYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALYEAR.AutoSize = True
        Me.lblCALYEAR.BackColor = System.Drawing.Color.LightGray
        Me.lblCALYEAR.ForeColor = System.Drawing.Color.Gray
        Me.lblCALYEAR.Location = New System.Drawing.Point(210, 211)
        Me.lblCALYEAR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALYEAR.Name = "lblCALYEAR"
        Me.lblCALYEAR.Size = New System.Drawing.Size(92, 20)
        Me.lblCALYEAR.TabIndex = 426
        Me.lblCALYEAR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'adjYEAR
        '
        Me.adjYEAR.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.adjYEAR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.adjYEAR.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.adjYEAR.ForeColor = System.Drawing.Color.Black
        Me.adjYEAR.Location = New System.Drawing.Point(308, 211)
        Me.adjYEAR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.adjYEAR.Name = "adjYEAR"
        Me.adjYEAR.Size = New System.Drawing.Size(85, 17)
        Me.adjYEAR.TabIndex = 6
        Me.adjYEAR.Value = New Decimal(New Integer() {16, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(3, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 26)
        Me.Label14.TabIndex = 428
        Me.Label14.Text = "Sample phase time (secs)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.UseCompatibleTextRendering = True
        '
        'lblSAMPLEPHASE
        '
        Me.lblSAMPLEPHASE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSAMPLEPHASE.AutoSize = True
        Me.lblSAMPLEPHASE.BackColor = System.Drawing.Color.LightGray
        Me.lblSAMPLEPHASE.ForeColor = System.Drawing.Color.Gray
        Me.lblSAMPLEPHASE.Location = New System.Drawing.Point(210, 237)
        Me.lblSAMPLEPHASE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSAMPLEPHASE.Name = "lblSAMPLEPHASE"
        Me.lblSAMPLEPHASE.Size = New System.Drawing.Size(92, 20)
        Me.lblSAMPLEPHASE.TabIndex = 349
        Me.lblSAMPLEPHASE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSAMPLEPHASETIME
        '
        Me.txtSAMPLEPHASETIME.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSAMPLEPHASETIME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSAMPLEPHASETIME.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSAMPLEPHASETIME.ForeColor = System.Drawing.Color.Black
        Me.txtSAMPLEPHASETIME.Location = New System.Drawing.Point(308, 237)
        Me.txtSAMPLEPHASETIME.Multiline = True
        Me.txtSAMPLEPHASETIME.Name = "txtSAMPLEPHASETIME"
        Me.txtSAMPLEPHASETIME.Size = New System.Drawing.Size(85, 20)
        Me.txtSAMPLEPHASETIME.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(3, 260)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(166, 26)
        Me.Label11.TabIndex = 424
        Me.Label11.Text = "Reference phase time (secs)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.UseCompatibleTextRendering = True
        '
        'lblREFPHASE
        '
        Me.lblREFPHASE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblREFPHASE.AutoSize = True
        Me.lblREFPHASE.BackColor = System.Drawing.Color.LightGray
        Me.lblREFPHASE.ForeColor = System.Drawing.Color.Gray
        Me.lblREFPHASE.Location = New System.Drawing.Point(210, 263)
        Me.lblREFPHASE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblREFPHASE.Name = "lblREFPHASE"
        Me.lblREFPHASE.Size = New System.Drawing.Size(92, 20)
        Me.lblREFPHASE.TabIndex = 427
        Me.lblREFPHASE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRFPHASETIME
        '
        Me.txtRFPHASETIME.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRFPHASETIME.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRFPHASETIME.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRFPHASETIME.ForeColor = System.Drawing.Color.Black
        Me.txtRFPHASETIME.Location = New System.Drawing.Point(308, 263)
        Me.txtRFPHASETIME.Multiline = True
        Me.txtRFPHASETIME.Name = "txtRFPHASETIME"
        Me.txtRFPHASETIME.Size = New System.Drawing.Size(85, 20)
        Me.txtRFPHASETIME.TabIndex = 8
        '
        'Label15
        '
        Me.Label15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(3, 286)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(86, 26)
        Me.Label15.TabIndex = 429
        Me.Label15.Text = "Settling cycles"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label15.UseCompatibleTextRendering = True
        '
        'lblSETTLINGCYC
        '
        Me.lblSETTLINGCYC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSETTLINGCYC.AutoSize = True
        Me.lblSETTLINGCYC.BackColor = System.Drawing.Color.LightGray
        Me.lblSETTLINGCYC.ForeColor = System.Drawing.Color.Gray
        Me.lblSETTLINGCYC.Location = New System.Drawing.Point(210, 289)
        Me.lblSETTLINGCYC.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSETTLINGCYC.Name = "lblSETTLINGCYC"
        Me.lblSETTLINGCYC.Size = New System.Drawing.Size(92, 20)
        Me.lblSETTLINGCYC.TabIndex = 430
        Me.lblSETTLINGCYC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSETTLECYCLES
        '
        Me.txtSETTLECYCLES.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSETTLECYCLES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSETTLECYCLES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSETTLECYCLES.ForeColor = System.Drawing.Color.Black
        Me.txtSETTLECYCLES.Location = New System.Drawing.Point(308, 289)
        Me.txtSETTLECYCLES.Multiline = True
        Me.txtSETTLECYCLES.Name = "txtSETTLECYCLES"
        Me.txtSETTLECYCLES.Size = New System.Drawing.Size(85, 20)
        Me.txtSETTLECYCLES.TabIndex = 9
        '
        'Label42
        '
        Me.Label42.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Gray
        Me.Label42.Location = New System.Drawing.Point(3, 312)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(104, 26)
        Me.Label42.TabIndex = 425
        Me.Label42.Text = "Calibration cycles"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'lblCALCYCLES
        '
        Me.lblCALCYCLES.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALCYCLES.AutoSize = True
        Me.lblCALCYCLES.BackColor = System.Drawing.Color.LightGray
        Me.lblCALCYCLES.ForeColor = System.Drawing.Color.Gray
        Me.lblCALCYCLES.Location = New System.Drawing.Point(210, 315)
        Me.lblCALCYCLES.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALCYCLES.Name = "lblCALCYCLES"
        Me.lblCALCYCLES.Size = New System.Drawing.Size(92, 20)
        Me.lblCALCYCLES.TabIndex = 329
        Me.lblCALCYCLES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCALCYCLES
        '
        Me.txtCALCYCLES.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCALCYCLES.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCALCYCLES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCALCYCLES.ForeColor = System.Drawing.Color.Black
        Me.txtCALCYCLES.Location = New System.Drawing.Point(308, 315)
        Me.txtCALCYCLES.Multiline = True
        Me.txtCALCYCLES.Name = "txtCALCYCLES"
        Me.txtCALCYCLES.Size = New System.Drawing.Size(85, 20)
        Me.txtCALCYCLES.TabIndex = 10
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(3, 338)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(141, 26)
        Me.Label17.TabIndex = 432
        Me.Label17.Text = "Cal. cell pressure (barg)"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label17.UseCompatibleTextRendering = True
        '
        'lblCALCELLPRES
        '
        Me.lblCALCELLPRES.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALCELLPRES.AutoSize = True
        Me.lblCALCELLPRES.BackColor = System.Drawing.Color.LightGray
        Me.lblCALCELLPRES.ForeColor = System.Drawing.Color.Gray
        Me.lblCALCELLPRES.Location = New System.Drawing.Point(210, 341)
        Me.lblCALCELLPRES.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALCELLPRES.Name = "lblCALCELLPRES"
        Me.lblCALCELLPRES.Size = New System.Drawing.Size(92, 20)
        Me.lblCALCELLPRES.TabIndex = 433
        Me.lblCALCELLPRES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCALCELLPRESSURE
        '
        Me.txtCALCELLPRESSURE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCALCELLPRESSURE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCALCELLPRESSURE.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCALCELLPRESSURE.ForeColor = System.Drawing.Color.Black
        Me.txtCALCELLPRESSURE.Location = New System.Drawing.Point(308, 341)
        Me.txtCALCELLPRESSURE.Multiline = True
        Me.txtCALCELLPRESSURE.Name = "txtCALCELLPRESSURE"
        Me.txtCALCELLPRESSURE.Size = New System.Drawing.Size(85, 20)
        Me.txtCALCELLPRESSURE.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(3, 364)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 26)
        Me.Label21.TabIndex = 467
        Me.Label21.Text = "SERVICE"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(3, 390)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(148, 26)
        Me.Label16.TabIndex = 272
        Me.Label16.Text = "Dryer vol. remaining (%)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(3, 416)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 26)
        Me.Label6.TabIndex = 250
        Me.Label6.Text = "Moisture gen. remaining (days)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'lblMOISTGENLIFE
        '
        Me.lblMOISTGENLIFE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMOISTGENLIFE.AutoSize = True
        Me.lblMOISTGENLIFE.BackColor = System.Drawing.Color.LightGray
        Me.lblMOISTGENLIFE.ForeColor = System.Drawing.Color.Gray
        Me.lblMOISTGENLIFE.Location = New System.Drawing.Point(210, 419)
        Me.lblMOISTGENLIFE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMOISTGENLIFE.Name = "lblMOISTGENLIFE"
        Me.lblMOISTGENLIFE.Size = New System.Drawing.Size(92, 20)
        Me.lblMOISTGENLIFE.TabIndex = 320
        Me.lblMOISTGENLIFE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRESETMOISTGEN
        '
        Me.btnRESETMOISTGEN.BackColor = System.Drawing.Color.LightGray
        Me.btnRESETMOISTGEN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRESETMOISTGEN.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnRESETMOISTGEN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRESETMOISTGEN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESETMOISTGEN.ForeColor = System.Drawing.Color.Black
        Me.btnRESETMOISTGEN.Location = New System.Drawing.Point(308, 419)
        Me.btnRESETMOISTGEN.Name = "btnRESETMOISTGEN"
        Me.btnRESETMOISTGEN.Size = New System.Drawing.Size(85, 20)
        Me.btnRESETMOISTGEN.TabIndex = 13
        Me.btnRESETMOISTGEN.Text = "Reset..."
        Me.btnRESETMOISTGEN.UseCompatibleTextRendering = True
        Me.btnRESETMOISTGEN.UseVisualStyleBackColor = False
        '
        'lblDRYERCAPACITY
        '
        Me.lblDRYERCAPACITY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDRYERCAPACITY.AutoSize = True
        Me.lblDRYERCAPACITY.BackColor = System.Drawing.Color.LightGray
        Me.lblDRYERCAPACITY.ForeColor = System.Drawing.Color.Gray
        Me.lblDRYERCAPACITY.Location = New System.Drawing.Point(210, 393)
        Me.lblDRYERCAPACITY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDRYERCAPACITY.Name = "lblDRYERCAPACITY"
        Me.lblDRYERCAPACITY.Size = New System.Drawing.Size(92, 20)
        Me.lblDRYERCAPACITY.TabIndex = 328
        Me.lblDRYERCAPACITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnRESETCDRYER
        '
        Me.btnRESETCDRYER.BackColor = System.Drawing.Color.LightGray
        Me.btnRESETCDRYER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRESETCDRYER.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnRESETCDRYER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRESETCDRYER.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESETCDRYER.ForeColor = System.Drawing.Color.Black
        Me.btnRESETCDRYER.Location = New System.Drawing.Point(308, 393)
        Me.btnRESETCDRYER.Name = "btnRESETCDRYER"
        Me.btnRESETCDRYER.Size = New System.Drawing.Size(85, 20)
        Me.btnRESETCDRYER.TabIndex = 12
        Me.btnRESETCDRYER.Text = "Reset..."
        Me.btnRESETCDRYER.UseCompatibleTextRendering = True
        Me.btnRESETCDRYER.UseVisualStyleBackColor = False
        '
        'lblSENSCORRECTION
        '
        Me.lblSENSCORRECTION.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSENSCORRECTION.AutoSize = True
        Me.lblSENSCORRECTION.BackColor = System.Drawing.Color.LightGray
        Me.lblSENSCORRECTION.ForeColor = System.Drawing.Color.Gray
        Me.lblSENSCORRECTION.Location = New System.Drawing.Point(210, 445)
        Me.lblSENSCORRECTION.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSENSCORRECTION.Name = "lblSENSCORRECTION"
        Me.lblSENSCORRECTION.Size = New System.Drawing.Size(92, 20)
        Me.lblSENSCORRECTION.TabIndex = 469
        Me.lblSENSCORRECTION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(3, 442)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(141, 26)
        Me.Label22.TabIndex = 468
        Me.Label22.Text = "Sensor correction factor"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label22.UseCompatibleTextRendering = True
        '
        'txtSENCORRECT
        '
        Me.txtSENCORRECT.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSENCORRECT.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSENCORRECT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSENCORRECT.ForeColor = System.Drawing.Color.Black
        Me.txtSENCORRECT.Location = New System.Drawing.Point(308, 445)
        Me.txtSENCORRECT.Multiline = True
        Me.txtSENCORRECT.Name = "txtSENCORRECT"
        Me.txtSENCORRECT.Size = New System.Drawing.Size(85, 20)
        Me.txtSENCORRECT.TabIndex = 14
        '
        'txtCLEARCHANGES
        '
        Me.txtCLEARCHANGES.BackColor = System.Drawing.Color.White
        Me.txtCLEARCHANGES.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtCLEARCHANGES, 2)
        Me.txtCLEARCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.txtCLEARCHANGES.Location = New System.Drawing.Point(454, 419)
        Me.txtCLEARCHANGES.Name = "txtCLEARCHANGES"
        Me.txtCLEARCHANGES.ReadOnly = True
        Me.txtCLEARCHANGES.Size = New System.Drawing.Size(254, 14)
        Me.txtCLEARCHANGES.TabIndex = 470
        Me.txtCLEARCHANGES.Text = "Clearing changes. Please wait..."
        Me.txtCLEARCHANGES.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 468)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 26)
        Me.Label4.TabIndex = 471
        Me.Label4.Text = "FACTORY DEFAULTS"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(3, 494)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 26)
        Me.Label5.TabIndex = 472
        Me.Label5.Text = "Set defaults"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'btnSETDEFAULTS
        '
        Me.btnSETDEFAULTS.BackColor = System.Drawing.Color.LightGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnSETDEFAULTS, 2)
        Me.btnSETDEFAULTS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSETDEFAULTS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSETDEFAULTS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSETDEFAULTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSETDEFAULTS.ForeColor = System.Drawing.Color.Black
        Me.btnSETDEFAULTS.Location = New System.Drawing.Point(209, 496)
        Me.btnSETDEFAULTS.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSETDEFAULTS.Name = "btnSETDEFAULTS"
        Me.btnSETDEFAULTS.Size = New System.Drawing.Size(184, 22)
        Me.btnSETDEFAULTS.TabIndex = 473
        Me.btnSETDEFAULTS.Text = "Confirm set defaults..."
        Me.btnSETDEFAULTS.UseCompatibleTextRendering = True
        Me.btnSETDEFAULTS.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Location = New System.Drawing.Point(12, 654)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(87, 23)
        Me.btnHELP.TabIndex = 40
        Me.btnHELP.Text = "Help"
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
        Me.btnCLOSE.Location = New System.Drawing.Point(670, 654)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 43
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'lblAPPLYCHANGES
        '
        Me.lblAPPLYCHANGES.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAPPLYCHANGES.AutoSize = True
        Me.lblAPPLYCHANGES.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAPPLYCHANGES.ForeColor = System.Drawing.Color.Gray
        Me.lblAPPLYCHANGES.Location = New System.Drawing.Point(456, 656)
        Me.lblAPPLYCHANGES.Name = "lblAPPLYCHANGES"
        Me.lblAPPLYCHANGES.Size = New System.Drawing.Size(115, 18)
        Me.lblAPPLYCHANGES.TabIndex = 393
        Me.lblAPPLYCHANGES.Text = "Applying changes..."
        Me.lblAPPLYCHANGES.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAPPLYCHANGES.UseCompatibleTextRendering = True
        Me.lblAPPLYCHANGES.Visible = False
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
        Me.btnAPPLY.Location = New System.Drawing.Point(577, 654)
        Me.btnAPPLY.Name = "btnAPPLY"
        Me.btnAPPLY.Size = New System.Drawing.Size(87, 22)
        Me.btnAPPLY.TabIndex = 42
        Me.btnAPPLY.Text = "Apply"
        Me.btnAPPLY.UseCompatibleTextRendering = True
        Me.btnAPPLY.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Gray
        Me.Label19.Location = New System.Drawing.Point(46, 629)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 18)
        Me.Label19.TabIndex = 404
        Me.Label19.Text = "=  modified value"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(12, 629)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(28, 18)
        Me.Label20.TabIndex = 403
        Me.Label20.Text = "RED"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label20.UseCompatibleTextRendering = True
        '
        'btnCOPY
        '
        Me.btnCOPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCOPY.BackColor = System.Drawing.Color.LightGray
        Me.btnCOPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCOPY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCOPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCOPY.Location = New System.Drawing.Point(105, 654)
        Me.btnCOPY.Name = "btnCOPY"
        Me.btnCOPY.Size = New System.Drawing.Size(128, 23)
        Me.btnCOPY.TabIndex = 41
        Me.btnCOPY.Text = "Copy to clipboard"
        Me.btnCOPY.UseVisualStyleBackColor = False
        '
        'picSPINNER
        '
        Me.picSPINNER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picSPINNER.Image = CType(resources.GetObject("picSPINNER.Image"), System.Drawing.Image)
        Me.picSPINNER.Location = New System.Drawing.Point(417, 649)
        Me.picSPINNER.Name = "picSPINNER"
        Me.picSPINNER.Size = New System.Drawing.Size(32, 32)
        Me.picSPINNER.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picSPINNER.TabIndex = 394
        Me.picSPINNER.TabStop = False
        Me.picSPINNER.Visible = False
        '
        'frmSENSORS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(769, 688)
        Me.Controls.Add(Me.btnCOPY)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.picSPINNER)
        Me.Controls.Add(Me.lblAPPLYCHANGES)
        Me.Controls.Add(Me.btnAPPLY)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSENSORS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.updownOVENSP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjDAY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.adjYEAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSPINNER, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
