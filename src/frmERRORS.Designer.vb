<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmERRORS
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
        Me.txtWARNINGS = New System.Windows.Forms.TextBox()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtWARNINGS
        '
        Me.txtWARNINGS.BackColor = System.Drawing.Color.White
        Me.txtWARNINGS.ForeColor = System.Drawing.Color.DarkOrange
        Me.txtWARNINGS.Location = New System.Drawing.Point(12, 12)
        Me.txtWARNINGS.Multiline = True
        Me.txtWARNINGS.Name = "txtWARNINGS"
        Me.txtWARNINGS.ReadOnly = True
        Me.txtWARNINGS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtWARNINGS.Size = New System.Drawing.Size(460, 240)
        Me.txtWARNINGS.TabIndex = 0
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Location = New System.Drawing.Point(397, 262)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(75, 25)
        Me.btnCLOSE.TabIndex = 1
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseVisualStyleBackColor = True
        '
        'frmERRORS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 299)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtWARNINGS)
        Me.Controls.Add(Me.btnCLOSE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmERRORS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warnings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtWARNINGS As System.Windows.Forms.TextBox
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
