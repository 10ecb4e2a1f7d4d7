<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloRing
    Inherits System.Windows.Forms.UserControl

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
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.LabelMain = New System.Windows.Forms.Label()
        Me.AdvancedPanel2 = New Butlers.AdvancedPanel()
        Me.RadioButtonOff = New System.Windows.Forms.RadioButton()
        Me.RadioButtonToggle = New System.Windows.Forms.RadioButton()
        Me.RadioButtonPulse = New System.Windows.Forms.RadioButton()
        Me.LabelPulse = New System.Windows.Forms.Label()
        Me.NumericPulse = New Butlers.NoWheelNumericUpDown()
        Me.CheckBoxFeedback = New System.Windows.Forms.CheckBox()
        Me.LabelPulseText = New System.Windows.Forms.Label()
        Me.SmsTextboxPulse = New Butlers.SmsTextbox()
        Me.LabelUsers = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Numero = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nome = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AdvancedPanel1.SuspendLayout()
        Me.AdvancedPanel2.SuspendLayout()
        CType(Me.NumericPulse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel1.Controls.Add(Me.LabelMain)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(540, 26)
        Me.AdvancedPanel1.TabIndex = 0
        '
        'LabelMain
        '
        Me.LabelMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMain.Location = New System.Drawing.Point(12, 2)
        Me.LabelMain.Name = "LabelMain"
        Me.LabelMain.Size = New System.Drawing.Size(510, 19)
        Me.LabelMain.TabIndex = 0
        Me.LabelMain.Text = "Ring function"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonOff)
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonToggle)
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonPulse)
        Me.AdvancedPanel2.Controls.Add(Me.LabelPulse)
        Me.AdvancedPanel2.Controls.Add(Me.NumericPulse)
        Me.AdvancedPanel2.Controls.Add(Me.CheckBoxFeedback)
        Me.AdvancedPanel2.Controls.Add(Me.LabelPulseText)
        Me.AdvancedPanel2.Controls.Add(Me.SmsTextboxPulse)
        Me.AdvancedPanel2.Controls.Add(Me.LabelUsers)
        Me.AdvancedPanel2.Controls.Add(Me.DataGridView1)
        Me.AdvancedPanel2.Location = New System.Drawing.Point(0, 29)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Size = New System.Drawing.Size(540, 400)
        Me.AdvancedPanel2.TabIndex = 1
        '
        'RadioButtonOff
        '
        Me.RadioButtonOff.Checked = True
        Me.RadioButtonOff.Location = New System.Drawing.Point(14, 10)
        Me.RadioButtonOff.Name = "RadioButtonOff"
        Me.RadioButtonOff.Size = New System.Drawing.Size(290, 20)
        Me.RadioButtonOff.TabIndex = 0
        Me.RadioButtonOff.TabStop = True
        Me.RadioButtonOff.Text = "Disabled"
        '
        'RadioButtonToggle
        '
        Me.RadioButtonToggle.Location = New System.Drawing.Point(14, 34)
        Me.RadioButtonToggle.Name = "RadioButtonToggle"
        Me.RadioButtonToggle.Size = New System.Drawing.Size(290, 20)
        Me.RadioButtonToggle.TabIndex = 1
        Me.RadioButtonToggle.Text = "Switch the output on each ring"
        '
        'RadioButtonPulse
        '
        Me.RadioButtonPulse.Location = New System.Drawing.Point(14, 58)
        Me.RadioButtonPulse.Name = "RadioButtonPulse"
        Me.RadioButtonPulse.Size = New System.Drawing.Size(290, 20)
        Me.RadioButtonPulse.TabIndex = 2
        Me.RadioButtonPulse.Text = "Pulse the output on each ring"
        '
        'LabelPulse
        '
        Me.LabelPulse.Location = New System.Drawing.Point(310, 12)
        Me.LabelPulse.Name = "LabelPulse"
        Me.LabelPulse.Size = New System.Drawing.Size(140, 20)
        Me.LabelPulse.TabIndex = 3
        Me.LabelPulse.Text = "Pulse length (s)"
        '
        'NumericPulse
        '
        Me.NumericPulse.Location = New System.Drawing.Point(456, 10)
        Me.NumericPulse.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericPulse.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericPulse.Name = "NumericPulse"
        Me.NumericPulse.Size = New System.Drawing.Size(60, 22)
        Me.NumericPulse.TabIndex = 4
        Me.NumericPulse.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CheckBoxFeedback
        '
        Me.CheckBoxFeedback.Location = New System.Drawing.Point(310, 40)
        Me.CheckBoxFeedback.Name = "CheckBoxFeedback"
        Me.CheckBoxFeedback.Size = New System.Drawing.Size(210, 20)
        Me.CheckBoxFeedback.TabIndex = 5
        Me.CheckBoxFeedback.Text = "Reply with an SMS"
        '
        'LabelPulseText
        '
        Me.LabelPulseText.Location = New System.Drawing.Point(14, 88)
        Me.LabelPulseText.Name = "LabelPulseText"
        Me.LabelPulseText.Size = New System.Drawing.Size(500, 18)
        Me.LabelPulseText.TabIndex = 6
        Me.LabelPulseText.Text = "SMS text for the pulse"
        '
        'SmsTextboxPulse
        '
        Me.SmsTextboxPulse.Location = New System.Drawing.Point(14, 108)
        Me.SmsTextboxPulse.MaxLength = 60
        Me.SmsTextboxPulse.Multiline = True
        Me.SmsTextboxPulse.Name = "SmsTextboxPulse"
        Me.SmsTextboxPulse.Size = New System.Drawing.Size(510, 44)
        Me.SmsTextboxPulse.TabIndex = 7
        '
        'LabelUsers
        '
        Me.LabelUsers.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUsers.Location = New System.Drawing.Point(14, 162)
        Me.LabelUsers.Name = "LabelUsers"
        Me.LabelUsers.Size = New System.Drawing.Size(500, 18)
        Me.LabelUsers.TabIndex = 8
        Me.LabelUsers.Text = "Authorized numbers"
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Numero, Me.Nome})
        Me.DataGridView1.Location = New System.Drawing.Point(14, 182)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersWidth = 24
        Me.DataGridView1.Size = New System.Drawing.Size(510, 206)
        Me.DataGridView1.TabIndex = 9
        '
        'Numero
        '
        Me.Numero.HeaderText = "Number"
        Me.Numero.MaxInputLength = 20
        Me.Numero.Name = "Numero"
        Me.Numero.Width = 230
        '
        'Nome
        '
        Me.Nome.HeaderText = "Name"
        Me.Nome.MaxInputLength = 20
        Me.Nome.Name = "Nome"
        Me.Nome.Width = 230
        '
        'PannelloRing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.AdvancedPanel1)
        Me.Controls.Add(Me.AdvancedPanel2)
        Me.Name = "PannelloRing"
        Me.Size = New System.Drawing.Size(572, 453)
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel2.ResumeLayout(False)
        Me.AdvancedPanel2.PerformLayout()
        CType(Me.NumericPulse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Private WithEvents RadioButtonOff As System.Windows.Forms.RadioButton
    Private WithEvents RadioButtonToggle As System.Windows.Forms.RadioButton
    Private WithEvents RadioButtonPulse As System.Windows.Forms.RadioButton
    Private WithEvents LabelPulse As System.Windows.Forms.Label
    Private WithEvents NumericPulse As Butlers.NoWheelNumericUpDown
    Private WithEvents CheckBoxFeedback As System.Windows.Forms.CheckBox
    Private WithEvents LabelPulseText As System.Windows.Forms.Label
    Private WithEvents SmsTextboxPulse As Butlers.SmsTextbox
    Private WithEvents LabelUsers As System.Windows.Forms.Label
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Private WithEvents Numero As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents Nome As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
