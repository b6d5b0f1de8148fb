<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCONNECT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCONNECT))
        Me.comboSLAVEADDR = New System.Windows.Forms.ComboBox()
        Me.btnCONNECT = New System.Windows.Forms.Button()
        Me.lblCOMMPORT = New System.Windows.Forms.Label()
        Me.comboCOMMNUM = New System.Windows.Forms.ComboBox()
        Me.btnQUIT = New System.Windows.Forms.Button()
        Me.lblSTATE = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.btnCONTINUE = New System.Windows.Forms.Button()
        Me.lblIPADDRESS = New System.Windows.Forms.Label()
        Me.txtIP1 = New System.Windows.Forms.TextBox()
        Me.radSERIAL = New System.Windows.Forms.RadioButton()
        Me.radTCP = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtIP2 = New System.Windows.Forms.TextBox()
        Me.txtIP3 = New System.Windows.Forms.TextBox()
        Me.txtIP4 = New System.Windows.Forms.TextBox()
        Me.lblPORT = New System.Windows.Forms.Label()
        Me.txtPORT = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Line6 = New System.Windows.Forms.Label()
        Me.tmrCHECKIP = New System.Windows.Forms.Timer(Me.components)
        Me.winTECHmodBUS = New AxMBMASTERV7Lib.AxMbMasterV7()
        Me.tmrCHECKMODBUSTCP = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.picCROSS = New System.Windows.Forms.PictureBox()
        Me.picTICK = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.winTECHmodBUS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'comboSLAVEADDR
        '
        Me.comboSLAVEADDR.BackColor = System.Drawing.Color.Gainsboro
        Me.comboSLAVEADDR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comboSLAVEADDR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSLAVEADDR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSLAVEADDR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSLAVEADDR.ForeColor = System.Drawing.Color.Black
        Me.comboSLAVEADDR.FormattingEnabled = True
        Me.comboSLAVEADDR.Location = New System.Drawing.Point(150, 2)
        Me.comboSLAVEADDR.Margin = New System.Windows.Forms.Padding(2)
        Me.comboSLAVEADDR.Name = "comboSLAVEADDR"
        Me.comboSLAVEADDR.Size = New System.Drawing.Size(73, 21)
        Me.comboSLAVEADDR.TabIndex = 2
        '
        'btnCONNECT
        '
        Me.btnCONNECT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONNECT.BackColor = System.Drawing.Color.LightGray
        Me.btnCONNECT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONNECT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONNECT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONNECT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONNECT.ForeColor = System.Drawing.Color.Black
        Me.btnCONNECT.Location = New System.Drawing.Point(340, 348)
        Me.btnCONNECT.Name = "btnCONNECT"
        Me.btnCONNECT.Size = New System.Drawing.Size(83, 22)
        Me.btnCONNECT.TabIndex = 1
        Me.btnCONNECT.Text = "Connect..."
        Me.btnCONNECT.UseCompatibleTextRendering = True
        Me.btnCONNECT.UseVisualStyleBackColor = False
        '
        'lblCOMMPORT
        '
        Me.lblCOMMPORT.AutoSize = True
        Me.lblCOMMPORT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCOMMPORT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCOMMPORT.ForeColor = System.Drawing.Color.DimGray
        Me.lblCOMMPORT.Location = New System.Drawing.Point(228, 25)
        Me.lblCOMMPORT.Name = "lblCOMMPORT"
        Me.lblCOMMPORT.Size = New System.Drawing.Size(76, 25)
        Me.lblCOMMPORT.TabIndex = 177
        Me.lblCOMMPORT.Text = "Comm port"
        Me.lblCOMMPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCOMMPORT.UseCompatibleTextRendering = True
        '
        'comboCOMMNUM
        '
        Me.comboCOMMNUM.BackColor = System.Drawing.Color.Gainsboro
        Me.TableLayoutPanel1.SetColumnSpan(Me.comboCOMMNUM, 3)
        Me.comboCOMMNUM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.comboCOMMNUM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboCOMMNUM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboCOMMNUM.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboCOMMNUM.ForeColor = System.Drawing.Color.Black
        Me.comboCOMMNUM.FormattingEnabled = True
        Me.comboCOMMNUM.Location = New System.Drawing.Point(309, 27)
        Me.comboCOMMNUM.Margin = New System.Windows.Forms.Padding(2)
        Me.comboCOMMNUM.Name = "comboCOMMNUM"
        Me.comboCOMMNUM.Size = New System.Drawing.Size(86, 21)
        Me.comboCOMMNUM.TabIndex = 3
        '
        'btnQUIT
        '
        Me.btnQUIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQUIT.BackColor = System.Drawing.Color.LightGray
        Me.btnQUIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnQUIT.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnQUIT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQUIT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQUIT.ForeColor = System.Drawing.Color.Black
        Me.btnQUIT.Location = New System.Drawing.Point(12, 348)
        Me.btnQUIT.Name = "btnQUIT"
        Me.btnQUIT.Size = New System.Drawing.Size(75, 22)
        Me.btnQUIT.TabIndex = 7
        Me.btnQUIT.Text = "Quit"
        Me.btnQUIT.UseCompatibleTextRendering = True
        Me.btnQUIT.UseVisualStyleBackColor = False
        '
        'lblSTATE
        '
        Me.lblSTATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSTATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSTATE.ForeColor = System.Drawing.Color.DimGray
        Me.lblSTATE.Location = New System.Drawing.Point(50, 301)
        Me.lblSTATE.Name = "lblSTATE"
        Me.lblSTATE.Size = New System.Drawing.Size(165, 42)
        Me.lblSTATE.TabIndex = 193
        Me.lblSTATE.Text = "not connected"
        Me.lblSTATE.UseCompatibleTextRendering = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(93, 348)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 22)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'SerialPort
        '
        Me.SerialPort.DtrEnable = True
        Me.SerialPort.RtsEnable = True
        '
        'btnCONTINUE
        '
        Me.btnCONTINUE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCONTINUE.BackColor = System.Drawing.Color.LightGray
        Me.btnCONTINUE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCONTINUE.Enabled = False
        Me.btnCONTINUE.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCONTINUE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCONTINUE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCONTINUE.ForeColor = System.Drawing.Color.Green
        Me.btnCONTINUE.Location = New System.Drawing.Point(429, 348)
        Me.btnCONTINUE.Name = "btnCONTINUE"
        Me.btnCONTINUE.Size = New System.Drawing.Size(83, 22)
        Me.btnCONTINUE.TabIndex = 4
        Me.btnCONTINUE.Text = "Continue"
        Me.btnCONTINUE.UseCompatibleTextRendering = True
        Me.btnCONTINUE.UseVisualStyleBackColor = False
        '
        'lblIPADDRESS
        '
        Me.lblIPADDRESS.AutoSize = True
        Me.lblIPADDRESS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblIPADDRESS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIPADDRESS.ForeColor = System.Drawing.Color.Silver
        Me.lblIPADDRESS.Location = New System.Drawing.Point(228, 50)
        Me.lblIPADDRESS.Name = "lblIPADDRESS"
        Me.lblIPADDRESS.Size = New System.Drawing.Size(76, 25)
        Me.lblIPADDRESS.TabIndex = 196
        Me.lblIPADDRESS.Text = "IP address"
        Me.lblIPADDRESS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIPADDRESS.UseCompatibleTextRendering = True
        '
        'txtIP1
        '
        Me.txtIP1.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIP1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIP1.Enabled = False
        Me.txtIP1.Location = New System.Drawing.Point(310, 55)
        Me.txtIP1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtIP1.MaxLength = 3
        Me.txtIP1.Multiline = True
        Me.txtIP1.Name = "txtIP1"
        Me.txtIP1.Size = New System.Drawing.Size(24, 17)
        Me.txtIP1.TabIndex = 200
        Me.txtIP1.Text = "10"
        '
        'radSERIAL
        '
        Me.radSERIAL.AutoSize = True
        Me.radSERIAL.Checked = True
        Me.radSERIAL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radSERIAL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radSERIAL.ForeColor = System.Drawing.Color.Gray
        Me.radSERIAL.Location = New System.Drawing.Point(151, 27)
        Me.radSERIAL.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.radSERIAL.Name = "radSERIAL"
        Me.radSERIAL.Size = New System.Drawing.Size(71, 20)
        Me.radSERIAL.TabIndex = 210
        Me.radSERIAL.TabStop = True
        Me.radSERIAL.Text = "Serial"
        Me.radSERIAL.UseVisualStyleBackColor = True
        '
        'radTCP
        '
        Me.radTCP.AutoSize = True
        Me.radTCP.Dock = System.Windows.Forms.DockStyle.Fill
        Me.radTCP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.radTCP.ForeColor = System.Drawing.Color.Gray
        Me.radTCP.Location = New System.Drawing.Point(151, 52)
        Me.radTCP.Margin = New System.Windows.Forms.Padding(3, 2, 3, 3)
        Me.radTCP.Name = "radTCP"
        Me.radTCP.Size = New System.Drawing.Size(71, 20)
        Me.radTCP.TabIndex = 212
        Me.radTCP.Text = "TCP"
        Me.radTCP.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(12, 171)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 16)
        Me.Label11.TabIndex = 215
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(3, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(142, 25)
        Me.Label12.TabIndex = 216
        Me.Label12.Text = "modBUS Slave Address"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 11
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 148.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 39.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label12, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.comboSLAVEADDR, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIP1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.radSERIAL, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.radTCP, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCOMMPORT, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.comboCOMMNUM, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIP2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIP3, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtIP4, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPORT, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPORT, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblIPADDRESS, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 192)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(500, 92)
        Me.TableLayoutPanel1.TabIndex = 217
        '
        'txtIP2
        '
        Me.txtIP2.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIP2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIP2.Enabled = False
        Me.txtIP2.Location = New System.Drawing.Point(340, 55)
        Me.txtIP2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtIP2.MaxLength = 3
        Me.txtIP2.Multiline = True
        Me.txtIP2.Name = "txtIP2"
        Me.txtIP2.Size = New System.Drawing.Size(24, 17)
        Me.txtIP2.TabIndex = 218
        Me.txtIP2.Text = "0"
        '
        'txtIP3
        '
        Me.txtIP3.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIP3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIP3.Enabled = False
        Me.txtIP3.Location = New System.Drawing.Point(370, 55)
        Me.txtIP3.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtIP3.MaxLength = 3
        Me.txtIP3.Multiline = True
        Me.txtIP3.Name = "txtIP3"
        Me.txtIP3.Size = New System.Drawing.Size(24, 17)
        Me.txtIP3.TabIndex = 219
        Me.txtIP3.Text = "50"
        '
        'txtIP4
        '
        Me.txtIP4.BackColor = System.Drawing.Color.Gainsboro
        Me.txtIP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtIP4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtIP4.Enabled = False
        Me.txtIP4.Location = New System.Drawing.Point(400, 55)
        Me.txtIP4.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtIP4.MaxLength = 3
        Me.txtIP4.Multiline = True
        Me.txtIP4.Name = "txtIP4"
        Me.txtIP4.Size = New System.Drawing.Size(24, 17)
        Me.txtIP4.TabIndex = 220
        Me.txtIP4.Text = "4"
        '
        'lblPORT
        '
        Me.lblPORT.AutoSize = True
        Me.lblPORT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPORT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPORT.ForeColor = System.Drawing.Color.Silver
        Me.lblPORT.Location = New System.Drawing.Point(430, 50)
        Me.lblPORT.Name = "lblPORT"
        Me.lblPORT.Size = New System.Drawing.Size(33, 25)
        Me.lblPORT.TabIndex = 221
        Me.lblPORT.Text = "Port"
        Me.lblPORT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPORT.UseCompatibleTextRendering = True
        '
        'txtPORT
        '
        Me.txtPORT.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPORT.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPORT.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPORT.Enabled = False
        Me.txtPORT.Location = New System.Drawing.Point(469, 55)
        Me.txtPORT.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtPORT.MaxLength = 5
        Me.txtPORT.Multiline = True
        Me.txtPORT.Name = "txtPORT"
        Me.txtPORT.Size = New System.Drawing.Size(44, 17)
        Me.txtPORT.TabIndex = 222
        Me.txtPORT.Text = "502"
        '
        'Label13
        '
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(3, 25)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(142, 25)
        Me.Label13.TabIndex = 217
        Me.Label13.Text = "Connection Method"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Line1
        '
        Me.Line1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line1.AutoSize = True
        Me.Line1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.ForeColor = System.Drawing.Color.DimGray
        Me.Line1.Location = New System.Drawing.Point(12, 54)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(497, 14)
        Me.Line1.TabIndex = 218
        Me.Line1.Text = "Select the modBUS slave address and connection method (serial or TCP),"
        Me.Line1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line2
        '
        Me.Line2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line2.AutoSize = True
        Me.Line2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line2.ForeColor = System.Drawing.Color.DimGray
        Me.Line2.Location = New System.Drawing.Point(12, 68)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(497, 14)
        Me.Line2.TabIndex = 219
        Me.Line2.Text = "then select either the COMM port for a SERIAL connection or IP address"
        Me.Line2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line3
        '
        Me.Line3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line3.AutoSize = True
        Me.Line3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line3.ForeColor = System.Drawing.Color.DimGray
        Me.Line3.Location = New System.Drawing.Point(12, 82)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(217, 14)
        Me.Line3.TabIndex = 220
        Me.Line3.Text = "and port for a TCP connection."
        Me.Line3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line4
        '
        Me.Line4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line4.AutoSize = True
        Me.Line4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line4.ForeColor = System.Drawing.Color.DimGray
        Me.Line4.Location = New System.Drawing.Point(12, 106)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(147, 14)
        Me.Line4.TabIndex = 221
        Me.Line4.Text = "Now click CONNECT..."
        Me.Line4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line5
        '
        Me.Line5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line5.AutoSize = True
        Me.Line5.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line5.ForeColor = System.Drawing.Color.DimGray
        Me.Line5.Location = New System.Drawing.Point(12, 130)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(427, 14)
        Me.Line5.TabIndex = 222
        Me.Line5.Text = "On a successful connection, the CONTINUE button will enable."
        Me.Line5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Line6
        '
        Me.Line6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Line6.AutoSize = True
        Me.Line6.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line6.ForeColor = System.Drawing.Color.DimGray
        Me.Line6.Location = New System.Drawing.Point(12, 144)
        Me.Line6.Name = "Line6"
        Me.Line6.Size = New System.Drawing.Size(266, 14)
        Me.Line6.TabIndex = 223
        Me.Line6.Text = "Click the CONTINUE button to proceed."
        Me.Line6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrCHECKIP
        '
        Me.tmrCHECKIP.Interval = 50
        '
        'winTECHmodBUS
        '
        Me.winTECHmodBUS.Enabled = True
        Me.winTECHmodBUS.Location = New System.Drawing.Point(321, 147)
        Me.winTECHmodBUS.Name = "winTECHmodBUS"
        Me.winTECHmodBUS.OcxState = CType(resources.GetObject("winTECHmodBUS.OcxState"), System.Windows.Forms.AxHost.State)
        Me.winTECHmodBUS.Size = New System.Drawing.Size(172, 23)
        Me.winTECHmodBUS.TabIndex = 224
        Me.winTECHmodBUS.Visible = False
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
        Me.Label1.Size = New System.Drawing.Size(524, 5)
        Me.Label1.TabIndex = 226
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
        Me.Label10.Size = New System.Drawing.Size(524, 36)
        Me.Label10.TabIndex = 225
        Me.Label10.Text = "Connection console"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picCROSS
        '
        Me.picCROSS.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picCROSS.Image = CType(resources.GetObject("picCROSS.Image"), System.Drawing.Image)
        Me.picCROSS.Location = New System.Drawing.Point(12, 295)
        Me.picCROSS.Name = "picCROSS"
        Me.picCROSS.Size = New System.Drawing.Size(24, 33)
        Me.picCROSS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCROSS.TabIndex = 190
        Me.picCROSS.TabStop = False
        '
        'picTICK
        '
        Me.picTICK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picTICK.Image = CType(resources.GetObject("picTICK.Image"), System.Drawing.Image)
        Me.picTICK.Location = New System.Drawing.Point(12, 288)
        Me.picTICK.Name = "picTICK"
        Me.picTICK.Size = New System.Drawing.Size(32, 46)
        Me.picTICK.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picTICK.TabIndex = 191
        Me.picTICK.TabStop = False
        '
        'frmCONNECT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(524, 382)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.winTECHmodBUS)
        Me.Controls.Add(Me.Line6)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCONTINUE)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCONNECT)
        Me.Controls.Add(Me.lblSTATE)
        Me.Controls.Add(Me.picCROSS)
        Me.Controls.Add(Me.picTICK)
        Me.Controls.Add(Me.btnQUIT)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCONNECT"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.winTECHmodBUS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCROSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTICK, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents comboSLAVEADDR As System.Windows.Forms.ComboBox
    Friend WithEvents btnCONNECT As System.Windows.Forms.Button
    Friend WithEvents lblCOMMPORT As System.Windows.Forms.Label
    Friend WithEvents comboCOMMNUM As System.Windows.Forms.ComboBox
    Friend WithEvents btnQUIT As System.Windows.Forms.Button
    Friend WithEvents lblSTATE As System.Windows.Forms.Label
    Friend WithEvents picCROSS As System.Windows.Forms.PictureBox
    Friend WithEvents picTICK As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SerialPort As System.IO.Ports.SerialPort
    Friend WithEvents btnCONTINUE As System.Windows.Forms.Button
    Friend WithEvents lblIPADDRESS As System.Windows.Forms.Label
    Friend WithEvents txtIP1 As System.Windows.Forms.TextBox
    Friend WithEvents radSERIAL As System.Windows.Forms.RadioButton
    Friend WithEvents radTCP As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtIP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtIP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtIP4 As System.Windows.Forms.TextBox
    Friend WithEvents lblPORT As System.Windows.Forms.Label
    Friend WithEvents txtPORT As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Line1 As System.Windows.Forms.Label
    Friend WithEvents Line2 As System.Windows.Forms.Label
    Friend WithEvents Line3 As System.Windows.Forms.Label
    Friend WithEvents Line4 As System.Windows.Forms.Label
    Friend WithEvents Line5 As System.Windows.Forms.Label
    Friend WithEvents Line6 As System.Windows.Forms.Label
    Friend WithEvents tmrCHECKIP As System.Windows.Forms.Timer
    Friend WithEvents winTECHmodBUS As AxMBMASTERV7Lib.AxMbMasterV7
    Friend WithEvents tmrCHECKMODBUSTCP As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
