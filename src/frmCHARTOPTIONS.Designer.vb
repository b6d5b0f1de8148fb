<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCHARTOPTIONS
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkppmV = New System.Windows.Forms.CheckBox()
        Me.chkppmW = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkRESTOREXY = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.comboSCALETO = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panelSCALEY = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtYMIN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtYMAX = New System.Windows.Forms.TextBox()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comboUPDATERATE = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRESETCHART = New System.Windows.Forms.Button()
        Me.chkmgm3 = New System.Windows.Forms.CheckBox()
        Me.chkWvpPA = New System.Windows.Forms.CheckBox()
        Me.chklbsmmscf = New System.Windows.Forms.CheckBox()
        Me.chkDP = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.chkEXTPR = New System.Windows.Forms.CheckBox()
        Me.chkCELLPR = New System.Windows.Forms.CheckBox()
        Me.chkFLOW = New System.Windows.Forms.CheckBox()
        Me.chkOVENT = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnSHOWALL = New System.Windows.Forms.Button()
        Me.btnHIDEALL = New System.Windows.Forms.Button()
        Me.chkENCLTEMP = New System.Windows.Forms.CheckBox()
        Me.chkDELTAF = New System.Windows.Forms.CheckBox()
        Me.chkBEATFR = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.panelSCALEY.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(12, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(105, 18)
        Me.Label8.TabIndex = 175
        Me.Label8.Text = "Show/Hide series"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'chkppmV
        '
        Me.chkppmV.AutoSize = True
        Me.chkppmV.Checked = True
        Me.chkppmV.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkppmV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkppmV.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkppmV.ForeColor = System.Drawing.Color.Gray
        Me.chkppmV.Location = New System.Drawing.Point(12, 81)
        Me.chkppmV.Name = "chkppmV"
        Me.chkppmV.Size = New System.Drawing.Size(98, 17)
        Me.chkppmV.TabIndex = 176
        Me.chkppmV.Text = "Show ppm(V)"
        Me.chkppmV.UseVisualStyleBackColor = True
        '
        'chkppmW
        '
        Me.chkppmW.AutoSize = True
        Me.chkppmW.Checked = True
        Me.chkppmW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkppmW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkppmW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkppmW.ForeColor = System.Drawing.Color.Gray
        Me.chkppmW.Location = New System.Drawing.Point(12, 104)
        Me.chkppmW.Name = "chkppmW"
        Me.chkppmW.Size = New System.Drawing.Size(102, 17)
        Me.chkppmW.TabIndex = 178
        Me.chkppmW.Text = "Show ppm(W)"
        Me.chkppmW.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(246, 198)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 18)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "Restore on plot mode"
        Me.Label1.UseCompatibleTextRendering = True
        '
        'chkRESTOREXY
        '
        Me.chkRESTOREXY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkRESTOREXY.AutoSize = True
        Me.chkRESTOREXY.Checked = True
        Me.chkRESTOREXY.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRESTOREXY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkRESTOREXY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkRESTOREXY.ForeColor = System.Drawing.Color.Gray
        Me.chkRESTOREXY.Location = New System.Drawing.Point(246, 219)
        Me.chkRESTOREXY.Name = "chkRESTOREXY"
        Me.chkRESTOREXY.Size = New System.Drawing.Size(188, 17)
        Me.chkRESTOREXY.TabIndex = 183
        Me.chkRESTOREXY.Text = "Restore XY axis on plot mode"
        Me.chkRESTOREXY.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 289)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 18)
        Me.Label2.TabIndex = 184
        Me.Label2.Text = "Y axis scale"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'comboSCALETO
        '
        Me.comboSCALETO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboSCALETO.BackColor = System.Drawing.Color.LightGray
        Me.comboSCALETO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboSCALETO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboSCALETO.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboSCALETO.ForeColor = System.Drawing.Color.Black
        Me.comboSCALETO.FormattingEnabled = True
        Me.comboSCALETO.Location = New System.Drawing.Point(312, 284)
        Me.comboSCALETO.Name = "comboSCALETO"
        Me.comboSCALETO.Size = New System.Drawing.Size(150, 21)
        Me.comboSCALETO.TabIndex = 185
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(246, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 18)
        Me.Label3.TabIndex = 186
        Me.Label3.Text = "Scale to:"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'panelSCALEY
        '
        Me.panelSCALEY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panelSCALEY.Controls.Add(Me.Label5)
        Me.panelSCALEY.Controls.Add(Me.txtYMIN)
        Me.panelSCALEY.Controls.Add(Me.Label4)
        Me.panelSCALEY.Controls.Add(Me.txtYMAX)
        Me.panelSCALEY.Location = New System.Drawing.Point(312, 311)
        Me.panelSCALEY.Name = "panelSCALEY"
        Me.panelSCALEY.Size = New System.Drawing.Size(150, 57)
        Me.panelSCALEY.TabIndex = 191
        Me.panelSCALEY.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(75, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 18)
        Me.Label5.TabIndex = 194
        Me.Label5.Text = "min"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'txtYMIN
        '
        Me.txtYMIN.BackColor = System.Drawing.Color.LightGray
        Me.txtYMIN.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMIN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMIN.Location = New System.Drawing.Point(75, 20)
        Me.txtYMIN.Multiline = True
        Me.txtYMIN.Name = "txtYMIN"
        Me.txtYMIN.Size = New System.Drawing.Size(65, 21)
        Me.txtYMIN.TabIndex = 193
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(2, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 18)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "max"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'txtYMAX
        '
        Me.txtYMAX.BackColor = System.Drawing.Color.LightGray
        Me.txtYMAX.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtYMAX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.txtYMAX.Location = New System.Drawing.Point(2, 20)
        Me.txtYMAX.Multiline = True
        Me.txtYMAX.Name = "txtYMAX"
        Me.txtYMAX.Size = New System.Drawing.Size(65, 21)
        Me.txtYMAX.TabIndex = 191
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
        Me.btnCLOSE.Location = New System.Drawing.Point(375, 457)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 192
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(246, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 18)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Update rate"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(246, 83)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 18)
        Me.Label7.TabIndex = 195
        Me.Label7.Text = "Update every:"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'comboUPDATERATE
        '
        Me.comboUPDATERATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.comboUPDATERATE.BackColor = System.Drawing.Color.LightGray
        Me.comboUPDATERATE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comboUPDATERATE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.comboUPDATERATE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.comboUPDATERATE.ForeColor = System.Drawing.Color.Black
        Me.comboUPDATERATE.FormattingEnabled = True
        Me.comboUPDATERATE.Location = New System.Drawing.Point(355, 80)
        Me.comboUPDATERATE.Name = "comboUPDATERATE"
        Me.comboUPDATERATE.Size = New System.Drawing.Size(107, 21)
        Me.comboUPDATERATE.TabIndex = 194
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(280, 457)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 22)
        Me.Button1.TabIndex = 196
        Me.Button1.Text = "Help"
        Me.Button1.UseCompatibleTextRendering = True
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(246, 129)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 18)
        Me.Label9.TabIndex = 197
        Me.Label9.Text = "Reset"
        Me.Label9.UseCompatibleTextRendering = True
        '
        'btnRESETCHART
        '
        Me.btnRESETCHART.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRESETCHART.BackColor = System.Drawing.Color.LightGray
        Me.btnRESETCHART.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRESETCHART.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnRESETCHART.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRESETCHART.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESETCHART.ForeColor = System.Drawing.Color.Black
        Me.btnRESETCHART.Location = New System.Drawing.Point(246, 150)
        Me.btnRESETCHART.Name = "btnRESETCHART"
        Me.btnRESETCHART.Size = New System.Drawing.Size(117, 22)
        Me.btnRESETCHART.TabIndex = 198
        Me.btnRESETCHART.Text = "Reset chart..."
        Me.btnRESETCHART.UseCompatibleTextRendering = True
        Me.btnRESETCHART.UseVisualStyleBackColor = False
        '
        'chkmgm3
        '
        Me.chkmgm3.AutoSize = True
        Me.chkmgm3.Checked = True
        Me.chkmgm3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmgm3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkmgm3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkmgm3.ForeColor = System.Drawing.Color.Gray
        Me.chkmgm3.Location = New System.Drawing.Point(12, 127)
        Me.chkmgm3.Name = "chkmgm3"
        Me.chkmgm3.Size = New System.Drawing.Size(97, 17)
        Me.chkmgm3.TabIndex = 199
        Me.chkmgm3.Text = "Show mg/m³"
        Me.chkmgm3.UseVisualStyleBackColor = True
        '
        'chkWvpPA
        '
        Me.chkWvpPA.AutoSize = True
        Me.chkWvpPA.Checked = True
        Me.chkWvpPA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWvpPA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkWvpPA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkWvpPA.ForeColor = System.Drawing.Color.Gray
        Me.chkWvpPA.Location = New System.Drawing.Point(12, 150)
        Me.chkWvpPA.Name = "chkWvpPA"
        Me.chkWvpPA.Size = New System.Drawing.Size(99, 17)
        Me.chkWvpPA.TabIndex = 200
        Me.chkWvpPA.Text = "Show Wvp PA"
        Me.chkWvpPA.UseVisualStyleBackColor = True
        '
        'chklbsmmscf
        '
        Me.chklbsmmscf.AutoSize = True
        Me.chklbsmmscf.Checked = True
        Me.chklbsmmscf.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chklbsmmscf.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chklbsmmscf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chklbsmmscf.ForeColor = System.Drawing.Color.Gray
        Me.chklbsmmscf.Location = New System.Drawing.Point(12, 173)
        Me.chklbsmmscf.Name = "chklbsmmscf"
        Me.chklbsmmscf.Size = New System.Drawing.Size(114, 17)
        Me.chklbsmmscf.TabIndex = 201
        Me.chklbsmmscf.Text = "Show lbs/MMscf"
        Me.chklbsmmscf.UseVisualStyleBackColor = True
        '
        'chkDP
        '
        Me.chkDP.AutoSize = True
        Me.chkDP.Checked = True
        Me.chkDP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkDP.ForeColor = System.Drawing.Color.Gray
        Me.chkDP.Location = New System.Drawing.Point(12, 196)
        Me.chkDP.Name = "chkDP"
        Me.chkDP.Size = New System.Drawing.Size(144, 17)
        Me.chkDP.TabIndex = 202
        Me.chkDP.Text = "Show dew/frost point"
        Me.chkDP.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(474, 36)
        Me.Label10.TabIndex = 203
        Me.Label10.Text = "Chart Options"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DarkGray
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(0, 36)
        Me.Label11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(474, 5)
        Me.Label11.TabIndex = 204
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkEXTPR
        '
        Me.chkEXTPR.AutoSize = True
        Me.chkEXTPR.Checked = True
        Me.chkEXTPR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEXTPR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkEXTPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkEXTPR.ForeColor = System.Drawing.Color.Gray
        Me.chkEXTPR.Location = New System.Drawing.Point(12, 288)
        Me.chkEXTPR.Name = "chkEXTPR"
        Me.chkEXTPR.Size = New System.Drawing.Size(131, 17)
        Me.chkEXTPR.TabIndex = 208
        Me.chkEXTPR.Text = "Show ext. pressure"
        Me.chkEXTPR.UseVisualStyleBackColor = True
        '
        'chkCELLPR
        '
        Me.chkCELLPR.AutoSize = True
        Me.chkCELLPR.Checked = True
        Me.chkCELLPR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCELLPR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkCELLPR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkCELLPR.ForeColor = System.Drawing.Color.Gray
        Me.chkCELLPR.Location = New System.Drawing.Point(12, 265)
        Me.chkCELLPR.Name = "chkCELLPR"
        Me.chkCELLPR.Size = New System.Drawing.Size(128, 17)
        Me.chkCELLPR.TabIndex = 207
        Me.chkCELLPR.Text = "Show cell pressure"
        Me.chkCELLPR.UseVisualStyleBackColor = True
        '
        'chkFLOW
        '
        Me.chkFLOW.AutoSize = True
        Me.chkFLOW.Checked = True
        Me.chkFLOW.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFLOW.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkFLOW.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkFLOW.ForeColor = System.Drawing.Color.Gray
        Me.chkFLOW.Location = New System.Drawing.Point(12, 242)
        Me.chkFLOW.Name = "chkFLOW"
        Me.chkFLOW.Size = New System.Drawing.Size(106, 17)
        Me.chkFLOW.TabIndex = 206
        Me.chkFLOW.Text = "Show flow rate"
        Me.chkFLOW.UseVisualStyleBackColor = True
        '
        'chkOVENT
        '
        Me.chkOVENT.AutoSize = True
        Me.chkOVENT.Checked = True
        Me.chkOVENT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOVENT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkOVENT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkOVENT.ForeColor = System.Drawing.Color.Gray
        Me.chkOVENT.Location = New System.Drawing.Point(12, 219)
        Me.chkOVENT.Name = "chkOVENT"
        Me.chkOVENT.Size = New System.Drawing.Size(120, 17)
        Me.chkOVENT.TabIndex = 205
        Me.chkOVENT.Text = "Show oven temp."
        Me.chkOVENT.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(246, 263)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 18)
        Me.Label12.TabIndex = 209
        Me.Label12.Text = "Y-scale"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'btnSHOWALL
        '
        Me.btnSHOWALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSHOWALL.BackColor = System.Drawing.Color.LightGray
        Me.btnSHOWALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSHOWALL.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnSHOWALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSHOWALL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSHOWALL.ForeColor = System.Drawing.Color.Black
        Me.btnSHOWALL.Location = New System.Drawing.Point(12, 380)
        Me.btnSHOWALL.Name = "btnSHOWALL"
        Me.btnSHOWALL.Size = New System.Drawing.Size(87, 22)
        Me.btnSHOWALL.TabIndex = 210
        Me.btnSHOWALL.Text = "Show all"
        Me.btnSHOWALL.UseCompatibleTextRendering = True
        Me.btnSHOWALL.UseVisualStyleBackColor = False
        '
        'btnHIDEALL
        '
        Me.btnHIDEALL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHIDEALL.BackColor = System.Drawing.Color.LightGray
        Me.btnHIDEALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHIDEALL.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHIDEALL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHIDEALL.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHIDEALL.ForeColor = System.Drawing.Color.Black
        Me.btnHIDEALL.Location = New System.Drawing.Point(12, 408)
        Me.btnHIDEALL.Name = "btnHIDEALL"
        Me.btnHIDEALL.Size = New System.Drawing.Size(87, 22)
        Me.btnHIDEALL.TabIndex = 211
        Me.btnHIDEALL.Text = "Hide all"
        Me.btnHIDEALL.UseCompatibleTextRendering = True
        Me.btnHIDEALL.UseVisualStyleBackColor = False
        '
        'chkENCLTEMP
        '
        Me.chkENCLTEMP.AutoSize = True
        Me.chkENCLTEMP.Checked = True
        Me.chkENCLTEMP.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkENCLTEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkENCLTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkENCLTEMP.ForeColor = System.Drawing.Color.Gray
        Me.chkENCLTEMP.Location = New System.Drawing.Point(12, 357)
        Me.chkENCLTEMP.Name = "chkENCLTEMP"
        Me.chkENCLTEMP.Size = New System.Drawing.Size(187, 17)
        Me.chkENCLTEMP.TabIndex = 215
        Me.chkENCLTEMP.Text = "Show enclosure temperature"
        Me.chkENCLTEMP.UseVisualStyleBackColor = True
        '
        'chkDELTAF
        '
        Me.chkDELTAF.AutoSize = True
        Me.chkDELTAF.Checked = True
        Me.chkDELTAF.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDELTAF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDELTAF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkDELTAF.ForeColor = System.Drawing.Color.Gray
        Me.chkDELTAF.Location = New System.Drawing.Point(12, 334)
        Me.chkDELTAF.Name = "chkDELTAF"
        Me.chkDELTAF.Size = New System.Drawing.Size(91, 17)
        Me.chkDELTAF.TabIndex = 214
        Me.chkDELTAF.Text = "Show deltaF"
        Me.chkDELTAF.UseVisualStyleBackColor = True
        '
        'chkBEATFR
        '
        Me.chkBEATFR.AutoSize = True
        Me.chkBEATFR.Checked = True
        Me.chkBEATFR.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBEATFR.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkBEATFR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chkBEATFR.ForeColor = System.Drawing.Color.Gray
        Me.chkBEATFR.Location = New System.Drawing.Point(12, 311)
        Me.chkBEATFR.Name = "chkBEATFR"
        Me.chkBEATFR.Size = New System.Drawing.Size(142, 17)
        Me.chkBEATFR.TabIndex = 213
        Me.chkBEATFR.Text = "Show beat frequency"
        Me.chkBEATFR.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(12, 358)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 18)
        Me.Label13.TabIndex = 212
        Me.Label13.Text = "Y axis scale"
        Me.Label13.UseCompatibleTextRendering = True
        '
        'frmCHARTOPTIONS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(474, 491)
        Me.Controls.Add(Me.chkENCLTEMP)
        Me.Controls.Add(Me.chkDELTAF)
        Me.Controls.Add(Me.chkBEATFR)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnHIDEALL)
        Me.Controls.Add(Me.btnSHOWALL)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.chkEXTPR)
        Me.Controls.Add(Me.chkCELLPR)
        Me.Controls.Add(Me.chkFLOW)
        Me.Controls.Add(Me.chkOVENT)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.chkDP)
        Me.Controls.Add(Me.chklbsmmscf)
        Me.Controls.Add(Me.chkWvpPA)
        Me.Controls.Add(Me.chkmgm3)
        Me.Controls.Add(Me.btnRESETCHART)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.comboUPDATERATE)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.panelSCALEY)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.comboSCALETO)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkRESTOREXY)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkppmW)
        Me.Controls.Add(Me.chkppmV)
        Me.Controls.Add(Me.Label8)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmCHARTOPTIONS"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.panelSCALEY.ResumeLayout(False)
        Me.panelSCALEY.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkppmV As System.Windows.Forms.CheckBox
    Friend WithEvents chkppmW As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkRESTOREXY As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comboSCALETO As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panelSCALEY As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtYMIN As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtYMAX As System.Windows.Forms.TextBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comboUPDATERATE As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnRESETCHART As System.Windows.Forms.Button
    Friend WithEvents chkmgm3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkWvpPA As System.Windows.Forms.CheckBox
    Friend WithEvents chklbsmmscf As System.Windows.Forms.CheckBox
    Friend WithEvents chkDP As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents chkEXTPR As System.Windows.Forms.CheckBox
    Friend WithEvents chkCELLPR As System.Windows.Forms.CheckBox
    Friend WithEvents chkFLOW As System.Windows.Forms.CheckBox
    Friend WithEvents chkOVENT As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnSHOWALL As System.Windows.Forms.Button
    Friend WithEvents btnHIDEALL As System.Windows.Forms.Button
    Friend WithEvents chkENCLTEMP As System.Windows.Forms.CheckBox
    Friend WithEvents chkDELTAF As System.Windows.Forms.CheckBox
    Friend WithEvents chkBEATFR As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
