<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmABOUT
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblSOFTWARENAME = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSOFTWARENUMBER = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSOFTWAREVERSION = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblCONTROLFIRMWARE = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblOSCFIRMWARE = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblOSCSERIAL = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblINSTSERIAL = New System.Windows.Forms.Label()
        Me.lblUPDATEINFO = New System.Windows.Forms.Label()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Software name:"
        '
        'lblSOFTWARENAME
        '
        Me.lblSOFTWARENAME.AutoSize = True
        Me.lblSOFTWARENAME.ForeColor = System.Drawing.Color.Black
        Me.lblSOFTWARENAME.Location = New System.Drawing.Point(170, 12)
        Me.lblSOFTWARENAME.Name = "lblSOFTWARENAME"
        Me.lblSOFTWARENAME.TabIndex = 1
        Me.lblSOFTWARENAME.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Software number:"
        '
        'lblSOFTWARENUMBER
        '
        Me.lblSOFTWARENUMBER.AutoSize = True
        Me.lblSOFTWARENUMBER.ForeColor = System.Drawing.Color.Black
        Me.lblSOFTWARENUMBER.Location = New System.Drawing.Point(170, 34)
        Me.lblSOFTWARENUMBER.Name = "lblSOFTWARENUMBER"
        Me.lblSOFTWARENUMBER.TabIndex = 3
        Me.lblSOFTWARENUMBER.Text = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(12, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Software version:"
        '
        'lblSOFTWAREVERSION
        '
        Me.lblSOFTWAREVERSION.AutoSize = True
        Me.lblSOFTWAREVERSION.ForeColor = System.Drawing.Color.Black
        Me.lblSOFTWAREVERSION.Location = New System.Drawing.Point(170, 56)
        Me.lblSOFTWAREVERSION.Name = "lblSOFTWAREVERSION"
        Me.lblSOFTWAREVERSION.TabIndex = 5
        Me.lblSOFTWAREVERSION.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(12, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Control firmware:"
        '
        'lblCONTROLFIRMWARE
        '
        Me.lblCONTROLFIRMWARE.AutoSize = True
        Me.lblCONTROLFIRMWARE.ForeColor = System.Drawing.Color.Black
        Me.lblCONTROLFIRMWARE.Location = New System.Drawing.Point(170, 78)
        Me.lblCONTROLFIRMWARE.Name = "lblCONTROLFIRMWARE"
        Me.lblCONTROLFIRMWARE.TabIndex = 7
        Me.lblCONTROLFIRMWARE.Text = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(12, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Oscillator firmware:"
        '
        'lblOSCFIRMWARE
        '
        Me.lblOSCFIRMWARE.AutoSize = True
        Me.lblOSCFIRMWARE.ForeColor = System.Drawing.Color.Black
        Me.lblOSCFIRMWARE.Location = New System.Drawing.Point(170, 100)
        Me.lblOSCFIRMWARE.Name = "lblOSCFIRMWARE"
        Me.lblOSCFIRMWARE.TabIndex = 9
        Me.lblOSCFIRMWARE.Text = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DimGray
        Me.Label7.Location = New System.Drawing.Point(12, 122)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Oscillator serial number:"
        '
        'lblOSCSERIAL
        '
        Me.lblOSCSERIAL.AutoSize = True
        Me.lblOSCSERIAL.ForeColor = System.Drawing.Color.Black
        Me.lblOSCSERIAL.Location = New System.Drawing.Point(170, 122)
        Me.lblOSCSERIAL.Name = "lblOSCSERIAL"
        Me.lblOSCSERIAL.TabIndex = 11
        Me.lblOSCSERIAL.Text = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(12, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Instrument serial number:"
        '
        'lblINSTSERIAL
        '
        Me.lblINSTSERIAL.AutoSize = True
        Me.lblINSTSERIAL.ForeColor = System.Drawing.Color.Black
        Me.lblINSTSERIAL.Location = New System.Drawing.Point(170, 144)
        Me.lblINSTSERIAL.Name = "lblINSTSERIAL"
        Me.lblINSTSERIAL.TabIndex = 13
        Me.lblINSTSERIAL.Text = ""
        '
        'lblUPDATEINFO
        '
        Me.lblUPDATEINFO.ForeColor = System.Drawing.Color.DimGray
        Me.lblUPDATEINFO.Location = New System.Drawing.Point(12, 170)
        Me.lblUPDATEINFO.Name = "lblUPDATEINFO"
        Me.lblUPDATEINFO.Size = New System.Drawing.Size(380, 40)
        Me.lblUPDATEINFO.TabIndex = 14
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Location = New System.Drawing.Point(317, 218)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 25)
        Me.btnCLOSE.TabIndex = 15
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = True
        '
        'frmABOUT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 255)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblSOFTWARENAME)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblSOFTWARENUMBER)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSOFTWAREVERSION)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblCONTROLFIRMWARE)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblOSCFIRMWARE)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblOSCSERIAL)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblINSTSERIAL)
        Me.Controls.Add(Me.lblUPDATEINFO)
        Me.Controls.Add(Me.btnCLOSE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmABOUT"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblSOFTWARENAME As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSOFTWARENUMBER As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSOFTWAREVERSION As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblCONTROLFIRMWARE As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblOSCFIRMWARE As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblOSCSERIAL As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblINSTSERIAL As System.Windows.Forms.Label
    Friend WithEvents lblUPDATEINFO As System.Windows.Forms.Label
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
