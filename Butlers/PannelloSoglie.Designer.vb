<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloSoglie
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PannelloSoglie))
        Me.AdvancedPanel0 = New Butlers.AdvancedPanel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.AdvancedPanel4 = New Butlers.AdvancedPanel()
        Me.LabelAlarmT1_min = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SmsTextboxT1_min = New Butlers.SmsTextbox()
        Me.AdvancedPanel5 = New Butlers.AdvancedPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericHyst2 = New Butlers.NoWheelNumericUpDown()
        Me.NumericThreshold1 = New Butlers.NoWheelNumericUpDown()
        Me.NumericHyst1 = New Butlers.NoWheelNumericUpDown()
        Me.AdvancedPanel3 = New Butlers.AdvancedPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.LabelAlarmT1_max = New System.Windows.Forms.Label()
        Me.SmsTextboxT1_max = New Butlers.SmsTextbox()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.LabelTitle1 = New System.Windows.Forms.Label()
        Me.AdvancedPanel0.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel5.SuspendLayout()
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericThreshold1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel3.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AdvancedPanel0
        '
        Me.AdvancedPanel0.AutoSize = True
        Me.AdvancedPanel0.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel0.BorderThick = 0
        Me.AdvancedPanel0.Controls.Add(Me.PictureBox4)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel4)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel5)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel3)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel1)
        Me.AdvancedPanel0.Location = New System.Drawing.Point(3, 0)
        Me.AdvancedPanel0.Name = "AdvancedPanel0"
        Me.AdvancedPanel0.Size = New System.Drawing.Size(700, 199)
        Me.AdvancedPanel0.TabIndex = 113
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(380, 66)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(292, 87)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 103
        Me.PictureBox4.TabStop = False
        Me.PictureBox4.Visible = False
        Me.PictureBox4.WaitOnLoad = True
        '
        'AdvancedPanel4
        '
        Me.AdvancedPanel4.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel4.BorderThick = 0
        Me.AdvancedPanel4.Controls.Add(Me.LabelAlarmT1_min)
        Me.AdvancedPanel4.Controls.Add(Me.PictureBox3)
        Me.AdvancedPanel4.Controls.Add(Me.SmsTextboxT1_min)
        Me.AdvancedPanel4.Enabled = False
        Me.AdvancedPanel4.Location = New System.Drawing.Point(276, 116)
        Me.AdvancedPanel4.Name = "AdvancedPanel4"
        Me.AdvancedPanel4.Size = New System.Drawing.Size(411, 77)
        Me.AdvancedPanel4.TabIndex = 86
        '
        'LabelAlarmT1_min
        '
        Me.LabelAlarmT1_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT1_min.Location = New System.Drawing.Point(60, 11)
        Me.LabelAlarmT1_min.Name = "LabelAlarmT1_min"
        Me.LabelAlarmT1_min.Size = New System.Drawing.Size(336, 31)
        Me.LabelAlarmT1_min.TabIndex = 71
        Me.LabelAlarmT1_min.Text = "When temperature drop below {0}°C"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 82
        Me.PictureBox3.TabStop = False
        '
        'SmsTextboxT1_min
        '
        Me.SmsTextboxT1_min.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT1_min.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT1_min.Location = New System.Drawing.Point(15, 45)
        Me.SmsTextboxT1_min.MaxLength = 60
        Me.SmsTextboxT1_min.Name = "SmsTextboxT1_min"
        Me.SmsTextboxT1_min.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT1_min.Size = New System.Drawing.Size(381, 21)
        Me.SmsTextboxT1_min.TabIndex = 69
        '
        'AdvancedPanel5
        '
        Me.AdvancedPanel5.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel5.BorderThick = 0
        Me.AdvancedPanel5.Controls.Add(Me.CheckBox1)
        Me.AdvancedPanel5.Controls.Add(Me.Label3)
        Me.AdvancedPanel5.Controls.Add(Me.Label2)
        Me.AdvancedPanel5.Controls.Add(Me.Label1)
        Me.AdvancedPanel5.Controls.Add(Me.NumericHyst2)
        Me.AdvancedPanel5.Controls.Add(Me.NumericThreshold1)
        Me.AdvancedPanel5.Controls.Add(Me.NumericHyst1)
        Me.AdvancedPanel5.Location = New System.Drawing.Point(14, 34)
        Me.AdvancedPanel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel5.Name = "AdvancedPanel5"
        Me.AdvancedPanel5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel5.Size = New System.Drawing.Size(256, 159)
        Me.AdvancedPanel5.TabIndex = 99
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(18, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(59, 17)
        Me.CheckBox1.TabIndex = 73
        Me.CheckBox1.Text = "Enable"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(107, 130)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Threshold (°C)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Enabled = False
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(107, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Threshold (°C)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Enabled = False
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(107, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Threshold (°C)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NumericHyst2
        '
        Me.NumericHyst2.DecimalPlaces = 1
        Me.NumericHyst2.Enabled = False
        Me.NumericHyst2.Font = New System.Drawing.Font("DS-Digital", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericHyst2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Location = New System.Drawing.Point(18, 117)
        Me.NumericHyst2.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericHyst2.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst2.Name = "NumericHyst2"
        Me.NumericHyst2.ReadOnly = True
        Me.NumericHyst2.Size = New System.Drawing.Size(83, 31)
        Me.NumericHyst2.TabIndex = 85
        Me.NumericHyst2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericHyst2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'NumericThreshold1
        '
        Me.NumericThreshold1.DecimalPlaces = 1
        Me.NumericThreshold1.Enabled = False
        Me.NumericThreshold1.Font = New System.Drawing.Font("DS-Digital", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericThreshold1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericThreshold1.Location = New System.Drawing.Point(18, 47)
        Me.NumericThreshold1.Maximum = New Decimal(New Integer() {47, 0, 0, 0})
        Me.NumericThreshold1.Minimum = New Decimal(New Integer() {9, 0, 0, -2147483648})
        Me.NumericThreshold1.Name = "NumericThreshold1"
        Me.NumericThreshold1.ReadOnly = True
        Me.NumericThreshold1.Size = New System.Drawing.Size(83, 31)
        Me.NumericThreshold1.TabIndex = 76
        Me.NumericThreshold1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericThreshold1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'NumericHyst1
        '
        Me.NumericHyst1.DecimalPlaces = 1
        Me.NumericHyst1.Enabled = False
        Me.NumericHyst1.Font = New System.Drawing.Font("DS-Digital", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericHyst1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Location = New System.Drawing.Point(18, 82)
        Me.NumericHyst1.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericHyst1.Minimum = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NumericHyst1.Name = "NumericHyst1"
        Me.NumericHyst1.ReadOnly = True
        Me.NumericHyst1.Size = New System.Drawing.Size(83, 31)
        Me.NumericHyst1.TabIndex = 74
        Me.NumericHyst1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericHyst1.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'AdvancedPanel3
        '
        Me.AdvancedPanel3.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel3.BorderThick = 0
        Me.AdvancedPanel3.Controls.Add(Me.PictureBox2)
        Me.AdvancedPanel3.Controls.Add(Me.LabelAlarmT1_max)
        Me.AdvancedPanel3.Controls.Add(Me.SmsTextboxT1_max)
        Me.AdvancedPanel3.Enabled = False
        Me.AdvancedPanel3.Location = New System.Drawing.Point(276, 34)
        Me.AdvancedPanel3.Name = "AdvancedPanel3"
        Me.AdvancedPanel3.Size = New System.Drawing.Size(411, 76)
        Me.AdvancedPanel3.TabIndex = 85
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(5, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'LabelAlarmT1_max
        '
        Me.LabelAlarmT1_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelAlarmT1_max.Location = New System.Drawing.Point(60, 11)
        Me.LabelAlarmT1_max.Name = "LabelAlarmT1_max"
        Me.LabelAlarmT1_max.Size = New System.Drawing.Size(336, 31)
        Me.LabelAlarmT1_max.TabIndex = 70
        Me.LabelAlarmT1_max.Text = "When temperature exceeds {0}°C"
        '
        'SmsTextboxT1_max
        '
        Me.SmsTextboxT1_max.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SmsTextboxT1_max.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmsTextboxT1_max.Location = New System.Drawing.Point(14, 45)
        Me.SmsTextboxT1_max.MaxLength = 60
        Me.SmsTextboxT1_max.Name = "SmsTextboxT1_max"
        Me.SmsTextboxT1_max.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.SmsTextboxT1_max.Size = New System.Drawing.Size(382, 21)
        Me.SmsTextboxT1_max.TabIndex = 68
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.AutoSize = True
        Me.AdvancedPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel1.BorderThick = 0
        Me.AdvancedPanel1.Controls.Add(Me.LabelTitle1)
        Me.AdvancedPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedPanel1.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(700, 29)
        Me.AdvancedPanel1.TabIndex = 111
        '
        'LabelTitle1
        '
        Me.LabelTitle1.AutoSize = True
        Me.LabelTitle1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "GUIcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LabelTitle1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTitle1.ForeColor = My.MySettings.Default.GUIcolor
        Me.LabelTitle1.Location = New System.Drawing.Point(3, 4)
        Me.LabelTitle1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelTitle1.Name = "LabelTitle1"
        Me.LabelTitle1.Size = New System.Drawing.Size(162, 21)
        Me.LabelTitle1.TabIndex = 98
        Me.LabelTitle1.Text = "Label1_temperatura"
        Me.LabelTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloSoglie
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.AdvancedPanel0)
        Me.Name = "PannelloSoglie"
        Me.Size = New System.Drawing.Size(710, 226)
        Me.AdvancedPanel0.ResumeLayout(False)
        Me.AdvancedPanel0.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel4.ResumeLayout(False)
        Me.AdvancedPanel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel5.ResumeLayout(False)
        Me.AdvancedPanel5.PerformLayout()
        CType(Me.NumericHyst2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericThreshold1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericHyst1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel3.ResumeLayout(False)
        Me.AdvancedPanel3.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents SmsTextboxT1_max As SmsTextbox
    Private WithEvents LabelAlarmT1_min As System.Windows.Forms.Label
    Private WithEvents SmsTextboxT1_min As SmsTextbox
    Private WithEvents LabelAlarmT1_max As System.Windows.Forms.Label
    Private WithEvents NumericThreshold1 As NoWheelNumericUpDown
    Private WithEvents NumericHyst1 As NoWheelNumericUpDown
    Private WithEvents AdvancedPanel3 As AdvancedPanel
    Private WithEvents AdvancedPanel4 As AdvancedPanel
    Private WithEvents NumericHyst2 As NoWheelNumericUpDown
    Friend WithEvents AdvancedPanel0 As Butlers.AdvancedPanel
    Private WithEvents AdvancedPanel5 As AdvancedPanel
    Friend WithEvents AdvancedPanel1 As AdvancedPanel
    Private WithEvents LabelTitle1 As Label
    Private WithEvents Label3 As Label
    Private WithEvents Label2 As Label
    Private WithEvents Label1 As Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Private WithEvents PictureBox4 As System.Windows.Forms.PictureBox

End Class
