<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloAnalogico
    Inherits System.Windows.Forms.UserControl

    'UserControl esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AdvancedPanel0 = New Butlers.AdvancedPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.AdvancedPanel4 = New Butlers.AdvancedPanel()
        Me.display = New System.Windows.Forms.Label()
        Me.AdvancedPanel5 = New Butlers.AdvancedPanel()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.RadioButtonPT1000 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPT100 = New System.Windows.Forms.RadioButton()
        Me.RadioButton020 = New System.Windows.Forms.RadioButton()
        Me.RadioButton420 = New System.Windows.Forms.RadioButton()
        Me.RadioButton05 = New System.Windows.Forms.RadioButton()
        Me.RadioButton010 = New System.Windows.Forms.RadioButton()
        Me.Label8_automatico = New System.Windows.Forms.Label()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.AdvancedPanel2 = New Butlers.AdvancedPanel()
        Me.Label1_temperatura = New System.Windows.Forms.Label()
        Me.AdvancedPanel0.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.AdvancedPanel4.SuspendLayout()
        Me.AdvancedPanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AdvancedPanel0
        '
        Me.AdvancedPanel0.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel0.BorderThick = 0
        Me.AdvancedPanel0.Controls.Add(Me.FlowLayoutPanel1)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel2)
        Me.AdvancedPanel0.Location = New System.Drawing.Point(3, 0)
        Me.AdvancedPanel0.Name = "AdvancedPanel0"
        Me.AdvancedPanel0.Size = New System.Drawing.Size(700, 296)
        Me.AdvancedPanel0.TabIndex = 113
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.AdvancedPanel4)
        Me.FlowLayoutPanel1.Controls.Add(Me.AdvancedPanel5)
        Me.FlowLayoutPanel1.Controls.Add(Me.AdvancedPanel1)
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(7, 35)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(690, 258)
        Me.FlowLayoutPanel1.TabIndex = 112
        '
        'AdvancedPanel4
        '
        Me.AdvancedPanel4.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel4.BorderThick = 0
        Me.AdvancedPanel4.Controls.Add(Me.display)
        Me.AdvancedPanel4.Location = New System.Drawing.Point(3, 4)
        Me.AdvancedPanel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel4.Name = "AdvancedPanel4"
        Me.AdvancedPanel4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel4.Size = New System.Drawing.Size(440, 78)
        Me.AdvancedPanel4.TabIndex = 100
        '
        'display
        '
        Me.display.AutoEllipsis = True
        Me.display.BackColor = System.Drawing.Color.White
        Me.display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.display.Font = New System.Drawing.Font("DS-Digital", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.display.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.display.Location = New System.Drawing.Point(8, 7)
        Me.display.Name = "display"
        Me.display.Size = New System.Drawing.Size(424, 65)
        Me.display.TabIndex = 4
        Me.display.Text = "0"
        Me.display.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AdvancedPanel5
        '
        Me.AdvancedPanel5.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel5.BorderThick = 0
        Me.AdvancedPanel5.Controls.Add(Me.CheckBox1)
        Me.AdvancedPanel5.Controls.Add(Me.PictureBox1)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButtonPT1000)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButtonPT100)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButton020)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButton420)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButton05)
        Me.AdvancedPanel5.Controls.Add(Me.RadioButton010)
        Me.AdvancedPanel5.Controls.Add(Me.Label8_automatico)
        Me.AdvancedPanel5.Location = New System.Drawing.Point(3, 90)
        Me.AdvancedPanel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel5.Name = "AdvancedPanel5"
        Me.AdvancedPanel5.Size = New System.Drawing.Size(440, 155)
        Me.AdvancedPanel5.TabIndex = 110
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(24, 94)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox1.TabIndex = 106
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources._010v
        Me.PictureBox1.Location = New System.Drawing.Point(324, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(102, 82)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 105
        Me.PictureBox1.TabStop = False
        '
        'RadioButtonPT1000
        '
        Me.RadioButtonPT1000.AutoSize = True
        Me.RadioButtonPT1000.Location = New System.Drawing.Point(107, 68)
        Me.RadioButtonPT1000.Name = "RadioButtonPT1000"
        Me.RadioButtonPT1000.Size = New System.Drawing.Size(63, 19)
        Me.RadioButtonPT1000.TabIndex = 104
        Me.RadioButtonPT1000.Text = "PT1000"
        Me.RadioButtonPT1000.UseVisualStyleBackColor = True
        '
        'RadioButtonPT100
        '
        Me.RadioButtonPT100.AutoSize = True
        Me.RadioButtonPT100.Location = New System.Drawing.Point(107, 41)
        Me.RadioButtonPT100.Name = "RadioButtonPT100"
        Me.RadioButtonPT100.Size = New System.Drawing.Size(57, 19)
        Me.RadioButtonPT100.TabIndex = 103
        Me.RadioButtonPT100.Text = "PT100"
        Me.RadioButtonPT100.UseVisualStyleBackColor = True
        '
        'RadioButton020
        '
        Me.RadioButton020.AutoSize = True
        Me.RadioButton020.Location = New System.Drawing.Point(187, 41)
        Me.RadioButton020.Name = "RadioButton020"
        Me.RadioButton020.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton020.TabIndex = 102
        Me.RadioButton020.Text = "0-20mA"
        Me.RadioButton020.UseVisualStyleBackColor = True
        '
        'RadioButton420
        '
        Me.RadioButton420.AutoSize = True
        Me.RadioButton420.Location = New System.Drawing.Point(187, 68)
        Me.RadioButton420.Name = "RadioButton420"
        Me.RadioButton420.Size = New System.Drawing.Size(67, 19)
        Me.RadioButton420.TabIndex = 101
        Me.RadioButton420.Text = "4-20mA"
        Me.RadioButton420.UseVisualStyleBackColor = True
        '
        'RadioButton05
        '
        Me.RadioButton05.AutoSize = True
        Me.RadioButton05.Location = New System.Drawing.Point(24, 41)
        Me.RadioButton05.Name = "RadioButton05"
        Me.RadioButton05.Size = New System.Drawing.Size(49, 19)
        Me.RadioButton05.TabIndex = 100
        Me.RadioButton05.Text = "0-5V"
        Me.RadioButton05.UseVisualStyleBackColor = True
        '
        'RadioButton010
        '
        Me.RadioButton010.AutoSize = True
        Me.RadioButton010.Checked = True
        Me.RadioButton010.Location = New System.Drawing.Point(24, 68)
        Me.RadioButton010.Name = "RadioButton010"
        Me.RadioButton010.Size = New System.Drawing.Size(55, 19)
        Me.RadioButton010.TabIndex = 99
        Me.RadioButton010.TabStop = True
        Me.RadioButton010.Text = "0-10V"
        Me.RadioButton010.UseVisualStyleBackColor = True
        '
        'Label8_automatico
        '
        Me.Label8_automatico.AutoSize = True
        Me.Label8_automatico.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "GUIcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label8_automatico.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8_automatico.ForeColor = My.MySettings.Default.GUIcolor
        Me.Label8_automatico.Location = New System.Drawing.Point(7, 5)
        Me.Label8_automatico.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label8_automatico.Name = "Label8_automatico"
        Me.Label8_automatico.Size = New System.Drawing.Size(105, 13)
        Me.Label8_automatico.TabIndex = 98
        Me.Label8_automatico.Text = "Label8_automatico"
        Me.Label8_automatico.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel1.BorderThick = 0
        Me.AdvancedPanel1.Controls.Add(Me.Label2)
        Me.AdvancedPanel1.Controls.Add(Me.NumericUpDown2)
        Me.AdvancedPanel1.Controls.Add(Me.Label4)
        Me.AdvancedPanel1.Controls.Add(Me.Button1)
        Me.AdvancedPanel1.Controls.Add(Me.NumericUpDown1)
        Me.AdvancedPanel1.Controls.Add(Me.Label1)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(449, 4)
        Me.AdvancedPanel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(229, 241)
        Me.AdvancedPanel1.TabIndex = 112
        Me.AdvancedPanel1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(213, 91)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Per calibrare la temperatura è necessario collegare una resistenza di 100Ω e prem" & _
            "ere il pulsante. Per confermare cliccare su 'Salva modifiche'." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "admin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown2.Font = New System.Drawing.Font("DS-Digital", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.InterceptArrowKeys = False
        Me.NumericUpDown2.Location = New System.Drawing.Point(27, 168)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(82, 26)
        Me.NumericUpDown2.TabIndex = 123
        Me.NumericUpDown2.Visible = My.MySettings.Default.admin
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "GUIcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = My.MySettings.Default.GUIcolor
        Me.Label4.Location = New System.Drawing.Point(17, 9)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Calibration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(63, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 31)
        Me.Button1.TabIndex = 122
        Me.Button1.Text = "Calibrate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Visible", My.MySettings.Default, "admin", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Font = New System.Drawing.Font("DS-Digital", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.InterceptArrowKeys = False
        Me.NumericUpDown1.Location = New System.Drawing.Point(120, 168)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(82, 26)
        Me.NumericUpDown1.TabIndex = 121
        Me.NumericUpDown1.Visible = My.MySettings.Default.admin
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("DS-Digital", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(21, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        Me.Label1.Size = New System.Drawing.Size(186, 34)
        Me.Label1.TabIndex = 112
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.AutoSize = True
        Me.AdvancedPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AdvancedPanel2.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel2.BorderThick = 0
        Me.AdvancedPanel2.Controls.Add(Me.Label1_temperatura)
        Me.AdvancedPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedPanel2.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Size = New System.Drawing.Size(700, 29)
        Me.AdvancedPanel2.TabIndex = 111
        '
        'Label1_temperatura
        '
        Me.Label1_temperatura.AutoSize = True
        Me.Label1_temperatura.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "GUIcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Label1_temperatura.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_temperatura.ForeColor = My.MySettings.Default.GUIcolor
        Me.Label1_temperatura.Location = New System.Drawing.Point(3, 4)
        Me.Label1_temperatura.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label1_temperatura.Name = "Label1_temperatura"
        Me.Label1_temperatura.Size = New System.Drawing.Size(162, 21)
        Me.Label1_temperatura.TabIndex = 98
        Me.Label1_temperatura.Text = "Label1_temperatura"
        Me.Label1_temperatura.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloAnalogico
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.AdvancedPanel0)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloAnalogico"
        Me.Size = New System.Drawing.Size(808, 392)
        Me.AdvancedPanel0.ResumeLayout(False)
        Me.AdvancedPanel0.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.AdvancedPanel4.ResumeLayout(False)
        Me.AdvancedPanel5.ResumeLayout(False)
        Me.AdvancedPanel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel1.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel2.ResumeLayout(False)
        Me.AdvancedPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents Label1_temperatura As System.Windows.Forms.Label
    Private WithEvents Label8_automatico As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Private WithEvents AdvancedPanel5 As AdvancedPanel
    Private WithEvents display As System.Windows.Forms.Label
    Private WithEvents AdvancedPanel4 As AdvancedPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents AdvancedPanel0 As AdvancedPanel
    Friend WithEvents RadioButtonPT1000 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonPT100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton020 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton420 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton05 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton010 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents AdvancedPanel1 As AdvancedPanel
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
