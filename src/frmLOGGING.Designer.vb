<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLOGGING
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
        Me.txtLOGFILE = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.adjINTERVAL = New System.Windows.Forms.NumericUpDown()
        Me.chkDELAYSTART = New System.Windows.Forms.CheckBox()
        Me.dateSTART = New System.Windows.Forms.DateTimePicker()
        Me.chkDELAYSTOP = New System.Windows.Forms.CheckBox()
        Me.dateSTOP = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnSTART = New System.Windows.Forms.Button()
        Me.btnSTOP = New System.Windows.Forms.Button()
        Me.btnVIEWLOG = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        CType(Me.adjINTERVAL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Log file:"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'txtLOGFILE
        '
        Me.txtLOGFILE.Location = New System.Drawing.Point(130, 12)
        Me.txtLOGFILE.Size = New System.Drawing.Size(330, 20)
        Me.txtLOGFILE.Name = "txtLOGFILE"
        Me.txtLOGFILE.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(12, 43)
        Me.Label2.Text = "Interval (seconds):"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 2
        '
        'adjINTERVAL
        '
        Me.adjINTERVAL.Location = New System.Drawing.Point(130, 40)
        Me.adjINTERVAL.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.adjINTERVAL.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.adjINTERVAL.Size = New System.Drawing.Size(70, 20)
        Me.adjINTERVAL.Value = New Decimal(New Integer() {2, 0, 0, 0})
        Me.adjINTERVAL.Name = "adjINTERVAL"
        Me.adjINTERVAL.TabIndex = 3
        '
        'chkDELAYSTART
        '
        Me.chkDELAYSTART.AutoSize = True
        Me.chkDELAYSTART.Location = New System.Drawing.Point(12, 70)
        Me.chkDELAYSTART.Text = "Delayed start at"
        Me.chkDELAYSTART.Name = "chkDELAYSTART"
        Me.chkDELAYSTART.TabIndex = 4
        '
        'dateSTART
        '
        Me.dateSTART.CustomFormat = "dd-MM-yy HH:mm"
        Me.dateSTART.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateSTART.Location = New System.Drawing.Point(130, 68)
        Me.dateSTART.Size = New System.Drawing.Size(130, 20)
        Me.dateSTART.Name = "dateSTART"
        Me.dateSTART.TabIndex = 5
        '
        'chkDELAYSTOP
        '
        Me.chkDELAYSTOP.AutoSize = True
        Me.chkDELAYSTOP.Location = New System.Drawing.Point(12, 98)
        Me.chkDELAYSTOP.Text = "Delayed stop at"
        Me.chkDELAYSTOP.Name = "chkDELAYSTOP"
        Me.chkDELAYSTOP.TabIndex = 6
        '
        'dateSTOP
        '
        Me.dateSTOP.CustomFormat = "dd-MM-yy HH:mm"
        Me.dateSTOP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dateSTOP.Location = New System.Drawing.Point(130, 96)
        Me.dateSTOP.Size = New System.Drawing.Size(130, 20)
        Me.dateSTOP.Name = "dateSTOP"
        Me.dateSTOP.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Firebrick
        Me.Label6.Location = New System.Drawing.Point(300, 70)
        Me.Label6.Text = "NOT LOGGING"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 8
        '
        'btnSTART
        '
        Me.btnSTART.Location = New System.Drawing.Point(12, 130)
        Me.btnSTART.Size = New System.Drawing.Size(80, 25)
        Me.btnSTART.Text = "Start"
        Me.btnSTART.Name = "btnSTART"
        Me.btnSTART.TabIndex = 9
        '
        'btnSTOP
        '
        Me.btnSTOP.Enabled = False
        Me.btnSTOP.Location = New System.Drawing.Point(98, 130)
        Me.btnSTOP.Size = New System.Drawing.Size(80, 25)
        Me.btnSTOP.Text = "Stop"
        Me.btnSTOP.Name = "btnSTOP"
        Me.btnSTOP.TabIndex = 10
        '
        'btnVIEWLOG
        '
        Me.btnVIEWLOG.Enabled = False
        Me.btnVIEWLOG.Location = New System.Drawing.Point(184, 130)
        Me.btnVIEWLOG.Size = New System.Drawing.Size(80, 25)
        Me.btnVIEWLOG.Text = "View log"
        Me.btnVIEWLOG.Name = "btnVIEWLOG"
        Me.btnVIEWLOG.TabIndex = 11
        '
        'btnCLOSE
        '
        Me.btnCLOSE.Location = New System.Drawing.Point(380, 130)
        Me.btnCLOSE.Size = New System.Drawing.Size(80, 25)
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.TabIndex = 12
        '
        'frmLOGGING
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 167)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtLOGFILE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.adjINTERVAL)
        Me.Controls.Add(Me.chkDELAYSTART)
        Me.Controls.Add(Me.dateSTART)
        Me.Controls.Add(Me.chkDELAYSTOP)
        Me.Controls.Add(Me.dateSTOP)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnSTART)
        Me.Controls.Add(Me.btnSTOP)
        Me.Controls.Add(Me.btnVIEWLOG)
        Me.Controls.Add(Me.btnCLOSE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmLOGGING"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Logging"
        CType(Me.adjINTERVAL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtLOGFILE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents adjINTERVAL As System.Windows.Forms.NumericUpDown
    Friend WithEvents chkDELAYSTART As System.Windows.Forms.CheckBox
    Friend WithEvents dateSTART As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkDELAYSTOP As System.Windows.Forms.CheckBox
    Friend WithEvents dateSTOP As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSTART As System.Windows.Forms.Button
    Friend WithEvents btnSTOP As System.Windows.Forms.Button
    Friend WithEvents btnVIEWLOG As System.Windows.Forms.Button
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
End Class
