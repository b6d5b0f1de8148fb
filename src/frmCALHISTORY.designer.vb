<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCALHISTORY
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
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblUSERENTRY4 = New System.Windows.Forms.Label()
        Me.lblCALMETHOD4 = New System.Windows.Forms.Label()
        Me.lblCALSOURCE4 = New System.Windows.Forms.Label()
        Me.lblDATE4 = New System.Windows.Forms.Label()
        Me.lblSCF4 = New System.Windows.Forms.Label()
        Me.lblUSERENTRY3 = New System.Windows.Forms.Label()
        Me.lblCALMETHOD3 = New System.Windows.Forms.Label()
        Me.lblCALSOURCE3 = New System.Windows.Forms.Label()
        Me.lblDATE3 = New System.Windows.Forms.Label()
        Me.lblSCF3 = New System.Windows.Forms.Label()
        Me.lblUSERENTRY2 = New System.Windows.Forms.Label()
        Me.lblCALMETHOD2 = New System.Windows.Forms.Label()
        Me.lblCALSOURCE2 = New System.Windows.Forms.Label()
        Me.lblDATE2 = New System.Windows.Forms.Label()
        Me.lblSCF2 = New System.Windows.Forms.Label()
        Me.lblUSERENTRY1 = New System.Windows.Forms.Label()
        Me.lblCALMETHOD1 = New System.Windows.Forms.Label()
        Me.lblCALSOURCE1 = New System.Windows.Forms.Label()
        Me.lblUSERENTRY = New System.Windows.Forms.Label()
        Me.lblCALMETHOD = New System.Windows.Forms.Label()
        Me.lblCALSOURCE = New System.Windows.Forms.Label()
        Me.lblDATE = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.radSELECT4 = New System.Windows.Forms.RadioButton()
        Me.radSELECT3 = New System.Windows.Forms.RadioButton()
        Me.radSELECT2 = New System.Windows.Forms.RadioButton()
        Me.radSELECT1 = New System.Windows.Forms.RadioButton()
        Me.lblSCF1 = New System.Windows.Forms.Label()
        Me.lblDATE1 = New System.Windows.Forms.Label()
        Me.lblSCF = New System.Windows.Forms.Label()
        Me.btnAPPLYSCF = New System.Windows.Forms.Button()
        Me.btnCLOSE = New System.Windows.Forms.Button()
        Me.btnHELP = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label36.Size = New System.Drawing.Size(634, 5)
        Me.Label36.TabIndex = 360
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
        Me.Label41.Size = New System.Drawing.Size(634, 36)
        Me.Label41.TabIndex = 359
        Me.Label41.Text = "Calibration history"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(103, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 26)
        Me.Label40.TabIndex = 318
        Me.Label40.Text = "SCF"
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
        Me.Label38.Location = New System.Drawing.Point(203, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(31, 26)
        Me.Label38.TabIndex = 316
        Me.Label38.Text = "Date"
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
        Me.Label2.Location = New System.Drawing.Point(303, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 26)
        Me.Label2.TabIndex = 277
        Me.Label2.Text = "Cal. source"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(403, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 26)
        Me.Label1.TabIndex = 471
        Me.Label1.Text = "Cal. method"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(503, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 26)
        Me.Label13.TabIndex = 437
        Me.Label13.Text = "User entry"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.UseCompatibleTextRendering = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERENTRY4, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMETHOD4, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALSOURCE4, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDATE4, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSCF4, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERENTRY3, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMETHOD3, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALSOURCE3, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDATE3, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSCF3, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERENTRY2, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMETHOD2, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALSOURCE2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDATE2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSCF2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERENTRY1, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMETHOD1, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALSOURCE1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUSERENTRY, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALMETHOD, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCALSOURCE, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDATE, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label38, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label40, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.radSELECT4, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.radSELECT3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.radSELECT2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.radSELECT1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSCF1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDATE1, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblSCF, 1, 1)
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(12, 65)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(610, 173)
        Me.TableLayoutPanel1.TabIndex = 361
        '
        'lblUSERENTRY4
        '
        Me.lblUSERENTRY4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERENTRY4.AutoSize = True
        Me.lblUSERENTRY4.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERENTRY4.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERENTRY4.Location = New System.Drawing.Point(503, 133)
        Me.lblUSERENTRY4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERENTRY4.Name = "lblUSERENTRY4"
        Me.lblUSERENTRY4.Size = New System.Drawing.Size(104, 20)
        Me.lblUSERENTRY4.TabIndex = 502
        Me.lblUSERENTRY4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALMETHOD4
        '
        Me.lblCALMETHOD4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMETHOD4.AutoSize = True
        Me.lblCALMETHOD4.BackColor = System.Drawing.Color.LightGray
        Me.lblCALMETHOD4.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMETHOD4.Location = New System.Drawing.Point(403, 133)
        Me.lblCALMETHOD4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMETHOD4.Name = "lblCALMETHOD4"
        Me.lblCALMETHOD4.Size = New System.Drawing.Size(94, 20)
        Me.lblCALMETHOD4.TabIndex = 501
        Me.lblCALMETHOD4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALSOURCE4
        '
        Me.lblCALSOURCE4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALSOURCE4.AutoSize = True
        Me.lblCALSOURCE4.BackColor = System.Drawing.Color.LightGray
        Me.lblCALSOURCE4.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE4.Location = New System.Drawing.Point(303, 133)
        Me.lblCALSOURCE4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE4.Name = "lblCALSOURCE4"
        Me.lblCALSOURCE4.Size = New System.Drawing.Size(94, 20)
        Me.lblCALSOURCE4.TabIndex = 500
        Me.lblCALSOURCE4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDATE4
        '
        Me.lblDATE4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDATE4.AutoSize = True
        Me.lblDATE4.BackColor = System.Drawing.Color.LightGray
        Me.lblDATE4.ForeColor = System.Drawing.Color.Gray
        Me.lblDATE4.Location = New System.Drawing.Point(203, 133)
        Me.lblDATE4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDATE4.Name = "lblDATE4"
        Me.lblDATE4.Size = New System.Drawing.Size(94, 20)
        Me.lblDATE4.TabIndex = 499
        Me.lblDATE4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSCF4
        '
        Me.lblSCF4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSCF4.AutoSize = True
        Me.lblSCF4.BackColor = System.Drawing.Color.LightGray
        Me.lblSCF4.ForeColor = System.Drawing.Color.Gray
        Me.lblSCF4.Location = New System.Drawing.Point(103, 133)
        Me.lblSCF4.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSCF4.Name = "lblSCF4"
        Me.lblSCF4.Size = New System.Drawing.Size(94, 20)
        Me.lblSCF4.TabIndex = 498
        Me.lblSCF4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUSERENTRY3
        '
        Me.lblUSERENTRY3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERENTRY3.AutoSize = True
        Me.lblUSERENTRY3.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERENTRY3.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERENTRY3.Location = New System.Drawing.Point(503, 107)
        Me.lblUSERENTRY3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERENTRY3.Name = "lblUSERENTRY3"
        Me.lblUSERENTRY3.Size = New System.Drawing.Size(104, 20)
        Me.lblUSERENTRY3.TabIndex = 497
        Me.lblUSERENTRY3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALMETHOD3
        '
        Me.lblCALMETHOD3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMETHOD3.AutoSize = True
        Me.lblCALMETHOD3.BackColor = System.Drawing.Color.LightGray
        Me.lblCALMETHOD3.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMETHOD3.Location = New System.Drawing.Point(403, 107)
        Me.lblCALMETHOD3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMETHOD3.Name = "lblCALMETHOD3"
        Me.lblCALMETHOD3.Size = New System.Drawing.Size(94, 20)
        Me.lblCALMETHOD3.TabIndex = 496
        Me.lblCALMETHOD3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALSOURCE3
        '
        Me.lblCALSOURCE3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALSOURCE3.AutoSize = True
        Me.lblCALSOURCE3.BackColor = System.Drawing.Color.LightGray
        Me.lblCALSOURCE3.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE3.Location = New System.Drawing.Point(303, 107)
        Me.lblCALSOURCE3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE3.Name = "lblCALSOURCE3"
        Me.lblCALSOURCE3.Size = New System.Drawing.Size(94, 20)
        Me.lblCALSOURCE3.TabIndex = 495
        Me.lblCALSOURCE3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDATE3
        '
        Me.lblDATE3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDATE3.AutoSize = True
        Me.lblDATE3.BackColor = System.Drawing.Color.LightGray
        Me.lblDATE3.ForeColor = System.Drawing.Color.Gray
        Me.lblDATE3.Location = New System.Drawing.Point(203, 107)
        Me.lblDATE3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDATE3.Name = "lblDATE3"
        Me.lblDATE3.Size = New System.Drawing.Size(94, 20)
        Me.lblDATE3.TabIndex = 494
        Me.lblDATE3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSCF3
        '
        Me.lblSCF3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSCF3.AutoSize = True
        Me.lblSCF3.BackColor = System.Drawing.Color.LightGray
        Me.lblSCF3.ForeColor = System.Drawing.Color.Gray
        Me.lblSCF3.Location = New System.Drawing.Point(103, 107)
        Me.lblSCF3.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSCF3.Name = "lblSCF3"
        Me.lblSCF3.Size = New System.Drawing.Size(94, 20)
        Me.lblSCF3.TabIndex = 493
        Me.lblSCF3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUSERENTRY2
        '
        Me.lblUSERENTRY2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERENTRY2.AutoSize = True
        Me.lblUSERENTRY2.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERENTRY2.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERENTRY2.Location = New System.Drawing.Point(503, 81)
        Me.lblUSERENTRY2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERENTRY2.Name = "lblUSERENTRY2"
        Me.lblUSERENTRY2.Size = New System.Drawing.Size(104, 20)
        Me.lblUSERENTRY2.TabIndex = 492
        Me.lblUSERENTRY2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALMETHOD2
        '
        Me.lblCALMETHOD2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMETHOD2.AutoSize = True
        Me.lblCALMETHOD2.BackColor = System.Drawing.Color.LightGray
        Me.lblCALMETHOD2.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMETHOD2.Location = New System.Drawing.Point(403, 81)
        Me.lblCALMETHOD2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMETHOD2.Name = "lblCALMETHOD2"
        Me.lblCALMETHOD2.Size = New System.Drawing.Size(94, 20)
        Me.lblCALMETHOD2.TabIndex = 491
        Me.lblCALMETHOD2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALSOURCE2
        '
        Me.lblCALSOURCE2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALSOURCE2.AutoSize = True
        Me.lblCALSOURCE2.BackColor = System.Drawing.Color.LightGray
        Me.lblCALSOURCE2.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE2.Location = New System.Drawing.Point(303, 81)
        Me.lblCALSOURCE2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE2.Name = "lblCALSOURCE2"
        Me.lblCALSOURCE2.Size = New System.Drawing.Size(94, 20)
        Me.lblCALSOURCE2.TabIndex = 490
        Me.lblCALSOURCE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDATE2
        '
        Me.lblDATE2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDATE2.AutoSize = True
        Me.lblDATE2.BackColor = System.Drawing.Color.LightGray
        Me.lblDATE2.ForeColor = System.Drawing.Color.Gray
        Me.lblDATE2.Location = New System.Drawing.Point(203, 81)
        Me.lblDATE2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDATE2.Name = "lblDATE2"
        Me.lblDATE2.Size = New System.Drawing.Size(94, 20)
        Me.lblDATE2.TabIndex = 489
        Me.lblDATE2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSCF2
        '
        Me.lblSCF2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSCF2.AutoSize = True
        Me.lblSCF2.BackColor = System.Drawing.Color.LightGray
        Me.lblSCF2.ForeColor = System.Drawing.Color.Gray
        Me.lblSCF2.Location = New System.Drawing.Point(103, 81)
        Me.lblSCF2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSCF2.Name = "lblSCF2"
        Me.lblSCF2.Size = New System.Drawing.Size(94, 20)
        Me.lblSCF2.TabIndex = 488
        Me.lblSCF2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUSERENTRY1
        '
        Me.lblUSERENTRY1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERENTRY1.AutoSize = True
        Me.lblUSERENTRY1.BackColor = System.Drawing.Color.LightGray
        Me.lblUSERENTRY1.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERENTRY1.Location = New System.Drawing.Point(503, 55)
        Me.lblUSERENTRY1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERENTRY1.Name = "lblUSERENTRY1"
        Me.lblUSERENTRY1.Size = New System.Drawing.Size(104, 20)
        Me.lblUSERENTRY1.TabIndex = 487
        Me.lblUSERENTRY1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALMETHOD1
        '
        Me.lblCALMETHOD1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMETHOD1.AutoSize = True
        Me.lblCALMETHOD1.BackColor = System.Drawing.Color.LightGray
        Me.lblCALMETHOD1.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMETHOD1.Location = New System.Drawing.Point(403, 55)
        Me.lblCALMETHOD1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMETHOD1.Name = "lblCALMETHOD1"
        Me.lblCALMETHOD1.Size = New System.Drawing.Size(94, 20)
        Me.lblCALMETHOD1.TabIndex = 486
        Me.lblCALMETHOD1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALSOURCE1
        '
        Me.lblCALSOURCE1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALSOURCE1.AutoSize = True
        Me.lblCALSOURCE1.BackColor = System.Drawing.Color.LightGray
        Me.lblCALSOURCE1.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE1.Location = New System.Drawing.Point(303, 55)
        Me.lblCALSOURCE1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE1.Name = "lblCALSOURCE1"
        Me.lblCALSOURCE1.Size = New System.Drawing.Size(94, 20)
        Me.lblCALSOURCE1.TabIndex = 485
        Me.lblCALSOURCE1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUSERENTRY
        '
        Me.lblUSERENTRY.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblUSERENTRY.AutoSize = True
        Me.lblUSERENTRY.BackColor = System.Drawing.Color.AliceBlue
        Me.lblUSERENTRY.ForeColor = System.Drawing.Color.Gray
        Me.lblUSERENTRY.Location = New System.Drawing.Point(503, 29)
        Me.lblUSERENTRY.Margin = New System.Windows.Forms.Padding(3)
        Me.lblUSERENTRY.Name = "lblUSERENTRY"
        Me.lblUSERENTRY.Size = New System.Drawing.Size(104, 20)
        Me.lblUSERENTRY.TabIndex = 484
        Me.lblUSERENTRY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALMETHOD
        '
        Me.lblCALMETHOD.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALMETHOD.AutoSize = True
        Me.lblCALMETHOD.BackColor = System.Drawing.Color.AliceBlue
        Me.lblCALMETHOD.ForeColor = System.Drawing.Color.Gray
        Me.lblCALMETHOD.Location = New System.Drawing.Point(403, 29)
        Me.lblCALMETHOD.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALMETHOD.Name = "lblCALMETHOD"
        Me.lblCALMETHOD.Size = New System.Drawing.Size(94, 20)
        Me.lblCALMETHOD.TabIndex = 483
        Me.lblCALMETHOD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCALSOURCE
        '
        Me.lblCALSOURCE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCALSOURCE.AutoSize = True
        Me.lblCALSOURCE.BackColor = System.Drawing.Color.AliceBlue
        Me.lblCALSOURCE.ForeColor = System.Drawing.Color.Gray
        Me.lblCALSOURCE.Location = New System.Drawing.Point(303, 29)
        Me.lblCALSOURCE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblCALSOURCE.Name = "lblCALSOURCE"
        Me.lblCALSOURCE.Size = New System.Drawing.Size(94, 20)
        Me.lblCALSOURCE.TabIndex = 482
        Me.lblCALSOURCE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDATE
        '
        Me.lblDATE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDATE.AutoSize = True
        Me.lblDATE.BackColor = System.Drawing.Color.AliceBlue
        Me.lblDATE.ForeColor = System.Drawing.Color.Gray
        Me.lblDATE.Location = New System.Drawing.Point(203, 29)
        Me.lblDATE.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDATE.Name = "lblDATE"
        Me.lblDATE.Size = New System.Drawing.Size(94, 20)
        Me.lblDATE.TabIndex = 481
        Me.lblDATE.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(3, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 26)
        Me.Label6.TabIndex = 480
        Me.Label6.Text = "Latest ->"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 26)
        Me.Label3.TabIndex = 472
        Me.Label3.Text = "Select"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'radSELECT4
        '
        Me.radSELECT4.AutoSize = True
        Me.radSELECT4.ForeColor = System.Drawing.Color.Gray
        Me.radSELECT4.Location = New System.Drawing.Point(3, 133)
        Me.radSELECT4.Name = "radSELECT4"
        Me.radSELECT4.Size = New System.Drawing.Size(83, 17)
        Me.radSELECT4.TabIndex = 476
        Me.radSELECT4.TabStop = True
        Me.radSELECT4.Text = "Select SCF"
        Me.radSELECT4.UseVisualStyleBackColor = True
        '
        'radSELECT3
        '
        Me.radSELECT3.AutoSize = True
        Me.radSELECT3.ForeColor = System.Drawing.Color.Gray
        Me.radSELECT3.Location = New System.Drawing.Point(3, 107)
        Me.radSELECT3.Name = "radSELECT3"
        Me.radSELECT3.Size = New System.Drawing.Size(83, 17)
        Me.radSELECT3.TabIndex = 475
        Me.radSELECT3.TabStop = True
        Me.radSELECT3.Text = "Select SCF"
        Me.radSELECT3.UseVisualStyleBackColor = True
        '
        'radSELECT2
        '
        Me.radSELECT2.AutoSize = True
        Me.radSELECT2.ForeColor = System.Drawing.Color.Gray
        Me.radSELECT2.Location = New System.Drawing.Point(3, 81)
        Me.radSELECT2.Name = "radSELECT2"
        Me.radSELECT2.Size = New System.Drawing.Size(83, 17)
        Me.radSELECT2.TabIndex = 474
        Me.radSELECT2.TabStop = True
        Me.radSELECT2.Text = "Select SCF"
        Me.radSELECT2.UseVisualStyleBackColor = True
        '
        'radSELECT1
        '
        Me.radSELECT1.AutoSize = True
        Me.radSELECT1.ForeColor = System.Drawing.Color.Gray
        Me.radSELECT1.Location = New System.Drawing.Point(3, 55)
        Me.radSELECT1.Name = "radSELECT1"
        Me.radSELECT1.Size = New System.Drawing.Size(83, 17)
        Me.radSELECT1.TabIndex = 473
        Me.radSELECT1.TabStop = True
        Me.radSELECT1.Text = "Select SCF"
        Me.radSELECT1.UseVisualStyleBackColor = True
        '
        'lblSCF1
        '
        Me.lblSCF1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSCF1.AutoSize = True
        Me.lblSCF1.BackColor = System.Drawing.Color.LightGray
        Me.lblSCF1.ForeColor = System.Drawing.Color.Gray
        Me.lblSCF1.Location = New System.Drawing.Point(103, 55)
        Me.lblSCF1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSCF1.Name = "lblSCF1"
        Me.lblSCF1.Size = New System.Drawing.Size(94, 20)
        Me.lblSCF1.TabIndex = 477
        Me.lblSCF1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDATE1
        '
        Me.lblDATE1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDATE1.AutoSize = True
        Me.lblDATE1.BackColor = System.Drawing.Color.LightGray
        Me.lblDATE1.ForeColor = System.Drawing.Color.Gray
        Me.lblDATE1.Location = New System.Drawing.Point(203, 55)
        Me.lblDATE1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblDATE1.Name = "lblDATE1"
        Me.lblDATE1.Size = New System.Drawing.Size(94, 20)
        Me.lblDATE1.TabIndex = 478
        Me.lblDATE1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSCF
        '
        Me.lblSCF.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSCF.AutoSize = True
        Me.lblSCF.BackColor = System.Drawing.Color.AliceBlue
        Me.lblSCF.ForeColor = System.Drawing.Color.Gray
        Me.lblSCF.Location = New System.Drawing.Point(103, 29)
        Me.lblSCF.Margin = New System.Windows.Forms.Padding(3)
        Me.lblSCF.Name = "lblSCF"
        Me.lblSCF.Size = New System.Drawing.Size(94, 20)
        Me.lblSCF.TabIndex = 479
        Me.lblSCF.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAPPLYSCF
        '
        Me.btnAPPLYSCF.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAPPLYSCF.BackColor = System.Drawing.Color.LightGray
        Me.btnAPPLYSCF.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAPPLYSCF.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnAPPLYSCF.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAPPLYSCF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAPPLYSCF.ForeColor = System.Drawing.Color.Black
        Me.btnAPPLYSCF.Location = New System.Drawing.Point(15, 244)
        Me.btnAPPLYSCF.Name = "btnAPPLYSCF"
        Me.btnAPPLYSCF.Size = New System.Drawing.Size(92, 22)
        Me.btnAPPLYSCF.TabIndex = 362
        Me.btnAPPLYSCF.Text = "Apply SCF..."
        Me.btnAPPLYSCF.UseCompatibleTextRendering = True
        Me.btnAPPLYSCF.UseVisualStyleBackColor = False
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
        Me.btnCLOSE.Location = New System.Drawing.Point(535, 291)
        Me.btnCLOSE.Name = "btnCLOSE"
        Me.btnCLOSE.Size = New System.Drawing.Size(87, 22)
        Me.btnCLOSE.TabIndex = 363
        Me.btnCLOSE.Text = "Close"
        Me.btnCLOSE.UseCompatibleTextRendering = True
        Me.btnCLOSE.UseVisualStyleBackColor = False
        '
        'btnHELP
        '
        Me.btnHELP.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnHELP.BackColor = System.Drawing.Color.LightGray
        Me.btnHELP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHELP.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.btnHELP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHELP.Location = New System.Drawing.Point(454, 291)
        Me.btnHELP.Name = "btnHELP"
        Me.btnHELP.Size = New System.Drawing.Size(75, 22)
        Me.btnHELP.TabIndex = 390
        Me.btnHELP.Text = "Help"
        Me.btnHELP.UseCompatibleTextRendering = True
        Me.btnHELP.UseVisualStyleBackColor = False
        '
        'frmCALHISTORY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(634, 325)
        Me.Controls.Add(Me.btnHELP)
        Me.Controls.Add(Me.btnCLOSE)
        Me.Controls.Add(Me.btnAPPLYSCF)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label41)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCALHISTORY"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QMA Application Software"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents radSELECT1 As System.Windows.Forms.RadioButton
    Friend WithEvents radSELECT4 As System.Windows.Forms.RadioButton
    Friend WithEvents radSELECT3 As System.Windows.Forms.RadioButton
    Friend WithEvents radSELECT2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblSCF1 As System.Windows.Forms.Label
    Friend WithEvents lblDATE1 As System.Windows.Forms.Label
    Friend WithEvents lblSCF As System.Windows.Forms.Label
    Friend WithEvents lblUSERENTRY4 As System.Windows.Forms.Label
    Friend WithEvents lblCALMETHOD4 As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE4 As System.Windows.Forms.Label
    Friend WithEvents lblDATE4 As System.Windows.Forms.Label
    Friend WithEvents lblSCF4 As System.Windows.Forms.Label
    Friend WithEvents lblUSERENTRY3 As System.Windows.Forms.Label
    Friend WithEvents lblCALMETHOD3 As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE3 As System.Windows.Forms.Label
    Friend WithEvents lblDATE3 As System.Windows.Forms.Label
    Friend WithEvents lblSCF3 As System.Windows.Forms.Label
    Friend WithEvents lblUSERENTRY2 As System.Windows.Forms.Label
    Friend WithEvents lblCALMETHOD2 As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE2 As System.Windows.Forms.Label
    Friend WithEvents lblDATE2 As System.Windows.Forms.Label
    Friend WithEvents lblSCF2 As System.Windows.Forms.Label
    Friend WithEvents lblUSERENTRY1 As System.Windows.Forms.Label
    Friend WithEvents lblCALMETHOD1 As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE1 As System.Windows.Forms.Label
    Friend WithEvents lblUSERENTRY As System.Windows.Forms.Label
    Friend WithEvents lblCALMETHOD As System.Windows.Forms.Label
    Friend WithEvents lblCALSOURCE As System.Windows.Forms.Label
    Friend WithEvents lblDATE As System.Windows.Forms.Label
    Friend WithEvents btnAPPLYSCF As System.Windows.Forms.Button
    Friend WithEvents btnCLOSE As System.Windows.Forms.Button
    Protected WithEvents btnHELP As System.Windows.Forms.Button
End Class
