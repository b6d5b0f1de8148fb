<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWINTECH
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWINTECH))
        Me.winTECHmodBUS = New AxMBMASTERV7Lib.AxMbMasterV7()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.winTECHmodBUS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'winTECHmodBUS
        '
        Me.winTECHmodBUS.Enabled = True
        Me.winTECHmodBUS.Location = New System.Drawing.Point(29, 31)
        Me.winTECHmodBUS.Name = "winTECHmodBUS"
        Me.winTECHmodBUS.OcxState = CType(resources.GetObject("winTECHmodBUS.OcxState"), System.Windows.Forms.AxHost.State)
        Me.winTECHmodBUS.Size = New System.Drawing.Size(199, 25)
        Me.winTECHmodBUS.TabIndex = 0
        '
        'frmWINTECH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(262, 93)
        Me.ControlBox = False
        Me.Controls.Add(Me.winTECHmodBUS)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWINTECH"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "frmWINTECH"
        CType(Me.winTECHmodBUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents winTECHmodBUS As AxMBMASTERV7Lib.AxMbMasterV7
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
