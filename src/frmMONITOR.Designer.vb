<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMONITOR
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblENCTEMP = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblOVENT = New System.Windows.Forms.Label()
        Me.lblBEATFR = New System.Windows.Forms.Label()
        Me.lblENCLOSURETEMP = New System.Windows.Forms.Label()
        Me.lblOVENPOWER = New System.Windows.Forms.Label()
        Me.lblOVENTEMP = New System.Windows.Forms.Label()
        Me.lblDELTAF = New System.Windows.Forms.Label()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.btnCOPY = New System.Windows.Forms.Button()
        Me.btnMODBUS = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblCORRECTIONFACTOR = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblCALSOURCE = New System.Windows.Forms.Label()
        Me.lblCALTRIGGER = New System.Windows.Forms.Label()
        Me.lblCALDATE = New System.Windows.Forms.Label()
        Me.lblMOISTGENLIFE = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblDRYERCAPACITY = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(12, 101)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 18)
        Me.Label1.TabIndex = 197
        Me.Label1.Text = "DeltaF (Hz)"
        Me.Label1.UseCompatibleTextRendering = True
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
        Me.btnCLOSE.Location = New System.Drawing.Point(299, 372)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 22)
        Me.btnCLOSE.TabIndex = 202
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(12, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 18)
        Me.Label5.TabIndex = 205
        Me.Label5.Text = "Beat frequency (Hz)"
        Me.Label5.UseCompatibleTextRendering = True
        '
        'lblENCTEMP
        '
        Me.lblENCTEMP.AutoSize = True
        Me.lblENCTEMP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblENCTEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblENCTEMP.Location = New System.Drawing.Point(12, 158)
        Me.lblENCTEMP.Name = "lblENCTEMP"
        Me.lblENCTEMP.Size = New System.Drawing.Size(154, 18)
        Me.lblENCTEMP.TabIndex = 206
        Me.lblENCTEMP.Text = "Enclosure temperature (?)"
        Me.lblENCTEMP.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(204, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 18)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "Value"
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(12, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 18)
        Me.Label8.TabIndex = 247
        Me.Label8.Text = "Oven heater power (%)"
        Me.Label8.UseCompatibleTextRendering = True
        '
        'lblOVENT
        '
        Me.lblOVENT.AutoSize = True
        Me.lblOVENT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOVENT.ForeColor = System.Drawing.Color.Gray
        Me.lblOVENT.Location = New System.Drawing.Point(12, 120)
        Me.lblOVENT.Name = "lblOVENT"
        Me.lblOVENT.Size = New System.Drawing.Size(128, 18)
        Me.lblOVENT.TabIndex = 246
        Me.lblOVENT.Text = "Oven temperature (?)"
        Me.lblOVENT.UseCompatibleTextRendering = True
        '
        'lblBEATFR
        '
        Me.lblBEATFR.BackColor = System.Drawing.Color.LightGray
        Me.lblBEATFR.ForeColor = System.Drawing.Color.Gray
        Me.lblBEATFR.Location = New System.Drawing.Point(201, 79)
        Me.lblBEATFR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblBEATFR.Name = "lblBEATFR"
        Me.lblBEATFR.Size = New System.Drawing.Size(82, 18)
        Me.lblBEATFR.TabIndex = 341
        Me.lblBEATFR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblENCLOSURETEMP
        '
        Me.lblENCLOSURETEMP.BackColor = System.Drawing.Color.LightGray
        Me.lblENCLOSURETEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblENCLOSURETEMP.Location = New System.Drawing.Point(201, 155)
        Me.lblENCLOSURETEMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblENCLOSURETEMP.Name = "lblENCLOSURETEMP"
        Me.lblENCLOSURETEMP.Size = New System.Drawing.Size(82, 18)
        Me.lblENCLOSURETEMP.TabIndex = 342
        Me.lblENCLOSURETEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOVENPOWER
        '
        Me.lblOVENPOWER.BackColor = System.Drawing.Color.LightGray
        Me.lblOVENPOWER.ForeColor = System.Drawing.Color.Gray
        Me.lblOVENPOWER.Location = New System.Drawing.Point(201, 136)
        Me.lblOVENPOWER.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOVENPOWER.Name = "lblOVENPOWER"
        Me.lblOVENPOWER.Size = New System.Drawing.Size(82, 18)
        Me.lblOVENPOWER.TabIndex = 344
        Me.lblOVENPOWER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblOVENTEMP
        '
        Me.lblOVENTEMP.BackColor = System.Drawing.Color.LightGray
        Me.lblOVENTEMP.ForeColor = System.Drawing.Color.Gray
        Me.lblOVENTEMP.Location = New System.Drawing.Point(201, 117)
        Me.lblOVENTEMP.Margin = New System.Windows.Forms.Padding(3)
        Me.lblOVENTEMP.Name = "lblOVENTEMP"
        Me.lblOVENTEMP.Size = New System.Drawing.Size(82, 18)
        Me.lblOVENTEMP.TabIndex = 343
        Me.lblOVENTEMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDELTAF
        '
        Me.lblDELTAF.BackColor = System.Drawing.Color.LightGray
        Me.lblDELTAF.ForeColor = System.Drawing.Color.Gray
        Me.lblDELTAF.Location = New System.Drawing.Point(201, 98)
        Me.lblDELTAF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDELTAF.Name = "lblDELTAF"
        Me.lblDELTAF.Size = New System.Drawing.Size(82, 18)
        Me.lblDELTAF.TabIndex = 386
        Me.lblDELTAF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Location = New System.Drawing.Point(218, 371)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(75, 23)
        Me.btnHELP.TabIndex = 389
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Gray
        Me.Label39.Location = New System.Drawing.Point(12, 255)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 18)
        Me.Label39.TabIndex = 394
        Me.Label39.Text = "Last field calibration"
        Me.Label39.UseCompatibleTextRendering = True
        '
        'btnCOPY
        '
        Me.btnCOPY.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCOPY.BackColor = System.Drawing.Color.LightGray
        Me.btnCOPY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCOPY.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnCOPY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCOPY.Location = New System.Drawing.Point(12, 372)
        Me.btnCOPY.Name = "btnCOPY"
        Me.btnCOPY.Size = New System.Drawing.Size(128, 23)
        Me.btnCOPY.TabIndex = 396
        Me.btnCOPY.Text = "Copy to clipboard"
        Me.btnCOPY.UseCompatibleTextRendering = True
        Me.btnCOPY.UseVisualStyleBackColor = False
        '
        'btnMODBUS
        '
        Me.btnMODBUS.BackColor = System.Drawing.Color.LightGray
        Me.btnMODBUS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMODBUS.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnMODBUS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMODBUS.Location = New System.Drawing.Point(12, 343)
        Me.btnMODBUS.Name = "btnMODBUS"
        Me.btnMODBUS.Size = New System.Drawing.Size(75, 23)
        Me.btnMODBUS.TabIndex = 397
        Me.btnMODBUS.Text = "modBUS"
        Me.btnMODBUS.UseCompatibleTextRendering = True
        Me.btnMODBUS.UseVisualStyleBackColor = False
        Me.btnMODBUS.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkGray
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(0, 36)
        Me.Label15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(386, 5)
        Me.Label15.TabIndex = 401
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(386, 36)
        Me.Label17.TabIndex = 400
        Me.Label17.Text = "Monitor / diagnostics"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(12, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(141, 18)
        Me.Label3.TabIndex = 402
        Me.Label3.Text = "Sensor correction factor"
        Me.Label3.UseCompatibleTextRendering = True
        '
        'lblCORRECTIONFACTOR
        '
        Me.lblCORRECTIONFACTOR.BackColor = System.Drawing.Color.LightGray
        Me.lblCORRECTIONFACTOR.ForeColor = System.Drawing.Color.Gray
        Me.lblCORRECTIONFACTOR.Location = New System.Drawing.Point(201, 174)
        Me.lblCORRECTIONFACTOR.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCORRECTIONFACTOR.Name = "lblCORRECTIONFACTOR"
        Me.lblCORRECTIONFACTOR.Size = New System.Drawing.Size(82, 18)
        Me.lblCORRECTIONFACTOR.TabIndex = 403
        Me.lblCORRECTIONFACTOR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(124, 273)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 18)
        Me.Label4.TabIndex = 404
        Me.Label4.Text = "Cal. source:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(146, 292)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 18)
        Me.Label6.TabIndex = 405
        Me.Label6.Text = "Trigger:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(142, 311)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 18)
        Me.Label7.TabIndex = 406
        Me.Label7.Text = "On date:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label7.UseCompatibleTextRendering = True
        '
        'lblCALSOURCE
        '
        Me.lblCALSOURCE.BackColor = System.Drawing.Color.LightGray
        Me.lblCALSOURCE.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE.Location = New System.Drawing.Point(201, 270)
        Me.lblCALSOURCE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE.Name = "lblCALSOURCE"
        Me.lblCALSOURCE.Size = New System.Drawing.Size(82, 18)
        Me.lblCALSOURCE.TabIndex = 407
        Me.lblCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALTRIGGER
        '
        Me.lblCALTRIGGER.BackColor = System.Drawing.Color.LightGray
        Me.lblCALTRIGGER.ForeColor = System.Drawing.Color.Gray
        Me.lblCALTRIGGER.Location = New System.Drawing.Point(201, 289)
        Me.lblCALTRIGGER.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALTRIGGER.Name = "lblCALTRIGGER"
        Me.lblCALTRIGGER.Size = New System.Drawing.Size(82, 18)
        Me.lblCALTRIGGER.TabIndex = 408
        Me.lblCALTRIGGER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALDATE
        '
        Me.lblCALDATE.BackColor = System.Drawing.Color.LightGray
        Me.lblCALDATE.ForeColor = System.Drawing.Color.Gray
        Me.lblCALDATE.Location = New System.Drawing.Point(201, 308)
        Me.lblCALDATE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALDATE.Name = "lblCALDATE"
        Me.lblCALDATE.Size = New System.Drawing.Size(82, 18)
        Me.lblCALDATE.TabIndex = 409
        Me.lblCALDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMOISTGENLIFE
        '
        Me.lblMOISTGENLIFE.BackColor = System.Drawing.Color.LightGray
        Me.lblMOISTGENLIFE.ForeColor = System.Drawing.Color.Gray
        Me.lblMOISTGENLIFE.Location = New System.Drawing.Point(201, 212)
        Me.lblMOISTGENLIFE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblMOISTGENLIFE.Name = "lblMOISTGENLIFE"
        Me.lblMOISTGENLIFE.Size = New System.Drawing.Size(82, 18)
        Me.lblMOISTGENLIFE.TabIndex = 413
        Me.lblMOISTGENLIFE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(12, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(183, 18)
        Me.Label10.TabIndex = 412
        Me.Label10.Text = "Moisture gen. remaining (days)"
        Me.Label10.UseCompatibleTextRendering = True
        '
        'lblDRYERCAPACITY
        '
        Me.lblDRYERCAPACITY.BackColor = System.Drawing.Color.LightGray
        Me.lblDRYERCAPACITY.ForeColor = System.Drawing.Color.Gray
        Me.lblDRYERCAPACITY.Location = New System.Drawing.Point(201, 193)
        Me.lblDRYERCAPACITY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDRYERCAPACITY.Name = "lblDRYERCAPACITY"
        Me.lblDRYERCAPACITY.Size = New System.Drawing.Size(82, 18)
        Me.lblDRYERCAPACITY.TabIndex = 411
        Me.lblDRYERCAPACITY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(12, 196)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(148, 18)
        Me.Label12.TabIndex = 410
        Me.Label12.Text = "Dryer vol. remaining (%)"
        Me.Label12.UseCompatibleTextRendering = True
        '
        'frmMONITOR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(386, 406)
        Me.Controls.Add(Me.lblMOISTGENLIFE)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.lblDRYERCAPACITY)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblCALDATE)
        Me.Controls.Add(Me.lblCALTRIGGER)
        Me.Controls.Add(Me.lblCALSOURCE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblCORRECTIONFACTOR)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnMODBUS)
        Me.Controls.Add(Me.btnCOPY)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.lblDELTAF)
        Me.Controls.Add(Me.lblOVENPOWER)
        Me.Controls.Add(Me.lblOVENTEMP)
        Me.Controls.Add(Me.lblENCLOSURETEMP)
        Me.Controls.Add(Me.lblBEATFR)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblOVENT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblENCTEMP)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMONITOR"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblENCTEMP As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblOVENT As System.Windows.Forms.Label
    Friend WithEvents lblBEATFR As System.Windows.Forms.Label
    Friend WithEvents lblENCLOSURETEMP As System.Windows.Forms.Label
    Friend WithEvents lblOVENPOWER As System.Windows.Forms.Label
    Friend WithEvents lblOVENTEMP As System.Windows.Forms.Label
    Friend WithEvents lblDELTAF As System.Windows.Forms.Label
    Protected WithEvents btnHELP As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Protected WithEvents btnCOPY As System.Windows.Forms.Button
    Protected WithEvents btnMODBUS As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblCORRECTIONFACTOR As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE As System.Windows.Forms.Label
    Friend WithEvents lblCALTRIGGER As System.Windows.Forms.Label
    Friend WithEvents lblCALDATE As System.Windows.Forms.Label
    Friend WithEvents lblMOISTGENLIFE As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblDRYERCAPACITY As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
