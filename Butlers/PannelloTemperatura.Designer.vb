<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloTemperatura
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
        Me.RadioButtonInt = New System.Windows.Forms.RadioButton()
        Me.RadioButtonExt = New System.Windows.Forms.RadioButton()
        Me.LabelSoglia = New System.Windows.Forms.Label()
        Me.NumericSoglia = New Butlers.NoWheelNumericUpDown()
        Me.LabelIsteresi = New System.Windows.Forms.Label()
        Me.NumericIsteresi = New Butlers.NoWheelNumericUpDown()
        Me.LabelTaratura = New System.Windows.Forms.Label()
        Me.NumericTaratura = New Butlers.NoWheelNumericUpDown()
        Me.LabelInt = New System.Windows.Forms.Label()
        Me.LabelTempInt = New System.Windows.Forms.Label()
        Me.LabelExt = New System.Windows.Forms.Label()
        Me.LabelTempExt = New System.Windows.Forms.Label()
        Me.AdvancedPanel1.SuspendLayout()
        Me.AdvancedPanel2.SuspendLayout()
        CType(Me.NumericSoglia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericIsteresi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericTaratura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel1.Controls.Add(Me.LabelMain)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(700, 26)
        Me.AdvancedPanel1.TabIndex = 0
        '
        'LabelMain
        '
        Me.LabelMain.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMain.Location = New System.Drawing.Point(12, 2)
        Me.LabelMain.Name = "LabelMain"
        Me.LabelMain.Size = New System.Drawing.Size(600, 19)
        Me.LabelMain.TabIndex = 0
        Me.LabelMain.Text = "Thermostat"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonOff)
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonInt)
        Me.AdvancedPanel2.Controls.Add(Me.RadioButtonExt)
        Me.AdvancedPanel2.Controls.Add(Me.LabelSoglia)
        Me.AdvancedPanel2.Controls.Add(Me.NumericSoglia)
        Me.AdvancedPanel2.Controls.Add(Me.LabelIsteresi)
        Me.AdvancedPanel2.Controls.Add(Me.NumericIsteresi)
        Me.AdvancedPanel2.Controls.Add(Me.LabelTaratura)
        Me.AdvancedPanel2.Controls.Add(Me.NumericTaratura)
        Me.AdvancedPanel2.Controls.Add(Me.LabelInt)
        Me.AdvancedPanel2.Controls.Add(Me.LabelTempInt)
        Me.AdvancedPanel2.Controls.Add(Me.LabelExt)
        Me.AdvancedPanel2.Controls.Add(Me.LabelTempExt)
        Me.AdvancedPanel2.Location = New System.Drawing.Point(0, 29)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Size = New System.Drawing.Size(700, 186)
        Me.AdvancedPanel2.TabIndex = 1
        '
        'RadioButtonOff
        '
        Me.RadioButtonOff.Checked = True
        Me.RadioButtonOff.Location = New System.Drawing.Point(14, 12)
        Me.RadioButtonOff.Name = "RadioButtonOff"
        Me.RadioButtonOff.Size = New System.Drawing.Size(320, 20)
        Me.RadioButtonOff.TabIndex = 0
        Me.RadioButtonOff.TabStop = True
        Me.RadioButtonOff.Text = "Disabled"
        '
        'RadioButtonInt
        '
        Me.RadioButtonInt.Location = New System.Drawing.Point(14, 38)
        Me.RadioButtonInt.Name = "RadioButtonInt"
        Me.RadioButtonInt.Size = New System.Drawing.Size(320, 20)
        Me.RadioButtonInt.TabIndex = 1
        Me.RadioButtonInt.Text = "Automatic, internal sensor"
        '
        'RadioButtonExt
        '
        Me.RadioButtonExt.Location = New System.Drawing.Point(14, 64)
        Me.RadioButtonExt.Name = "RadioButtonExt"
        Me.RadioButtonExt.Size = New System.Drawing.Size(320, 20)
        Me.RadioButtonExt.TabIndex = 2
        Me.RadioButtonExt.Text = "Automatic, external probe"
        '
        'LabelSoglia
        '
        Me.LabelSoglia.Location = New System.Drawing.Point(14, 100)
        Me.LabelSoglia.Name = "LabelSoglia"
        Me.LabelSoglia.Size = New System.Drawing.Size(200, 20)
        Me.LabelSoglia.TabIndex = 3
        Me.LabelSoglia.Text = "Threshold (°C)"
        '
        'NumericSoglia
        '
        Me.NumericSoglia.Location = New System.Drawing.Point(220, 98)
        Me.NumericSoglia.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumericSoglia.Name = "NumericSoglia"
        Me.NumericSoglia.Size = New System.Drawing.Size(80, 22)
        Me.NumericSoglia.TabIndex = 4
        '
        'LabelIsteresi
        '
        Me.LabelIsteresi.Location = New System.Drawing.Point(14, 128)
        Me.LabelIsteresi.Name = "LabelIsteresi"
        Me.LabelIsteresi.Size = New System.Drawing.Size(200, 20)
        Me.LabelIsteresi.TabIndex = 5
        Me.LabelIsteresi.Text = "Hysteresis (°C)"
        '
        'NumericIsteresi
        '
        Me.NumericIsteresi.DecimalPlaces = 1
        Me.NumericIsteresi.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericIsteresi.Location = New System.Drawing.Point(220, 126)
        Me.NumericIsteresi.Maximum = New Decimal(New Integer() {255, 0, 0, 65536})
        Me.NumericIsteresi.Name = "NumericIsteresi"
        Me.NumericIsteresi.Size = New System.Drawing.Size(80, 22)
        Me.NumericIsteresi.TabIndex = 6
        '
        'LabelTaratura
        '
        Me.LabelTaratura.Location = New System.Drawing.Point(14, 156)
        Me.LabelTaratura.Name = "LabelTaratura"
        Me.LabelTaratura.Size = New System.Drawing.Size(200, 20)
        Me.LabelTaratura.TabIndex = 7
        Me.LabelTaratura.Text = "Internal sensor calibration"
        '
        'NumericTaratura
        '
        Me.NumericTaratura.Location = New System.Drawing.Point(220, 154)
        Me.NumericTaratura.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericTaratura.Minimum = New Decimal(New Integer() {128, 0, 0, -2147483648})
        Me.NumericTaratura.Name = "NumericTaratura"
        Me.NumericTaratura.Size = New System.Drawing.Size(80, 22)
        Me.NumericTaratura.TabIndex = 8
        '
        'LabelInt
        '
        Me.LabelInt.Location = New System.Drawing.Point(400, 12)
        Me.LabelInt.Name = "LabelInt"
        Me.LabelInt.Size = New System.Drawing.Size(280, 20)
        Me.LabelInt.TabIndex = 9
        Me.LabelInt.Text = "Internal sensor"
        '
        'LabelTempInt
        '
        Me.LabelTempInt.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTempInt.Location = New System.Drawing.Point(400, 34)
        Me.LabelTempInt.Name = "LabelTempInt"
        Me.LabelTempInt.Size = New System.Drawing.Size(280, 36)
        Me.LabelTempInt.TabIndex = 10
        Me.LabelTempInt.Text = "--.-°C"
        '
        'LabelExt
        '
        Me.LabelExt.Location = New System.Drawing.Point(400, 90)
        Me.LabelExt.Name = "LabelExt"
        Me.LabelExt.Size = New System.Drawing.Size(280, 20)
        Me.LabelExt.TabIndex = 11
        Me.LabelExt.Text = "External probe"
        '
        'LabelTempExt
        '
        Me.LabelTempExt.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTempExt.Location = New System.Drawing.Point(400, 112)
        Me.LabelTempExt.Name = "LabelTempExt"
        Me.LabelTempExt.Size = New System.Drawing.Size(280, 36)
        Me.LabelTempExt.TabIndex = 12
        Me.LabelTempExt.Text = "--.-°C"
        '
        'PannelloTemperatura
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.AdvancedPanel1)
        Me.Controls.Add(Me.AdvancedPanel2)
        Me.Name = "PannelloTemperatura"
        Me.Size = New System.Drawing.Size(706, 222)
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel2.ResumeLayout(False)
        CType(Me.NumericSoglia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericIsteresi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericTaratura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Private WithEvents RadioButtonOff As System.Windows.Forms.RadioButton
    Private WithEvents RadioButtonInt As System.Windows.Forms.RadioButton
    Private WithEvents RadioButtonExt As System.Windows.Forms.RadioButton
    Private WithEvents LabelSoglia As System.Windows.Forms.Label
    Private WithEvents NumericSoglia As Butlers.NoWheelNumericUpDown
    Private WithEvents LabelIsteresi As System.Windows.Forms.Label
    Private WithEvents NumericIsteresi As Butlers.NoWheelNumericUpDown
    Private WithEvents LabelTaratura As System.Windows.Forms.Label
    Private WithEvents NumericTaratura As Butlers.NoWheelNumericUpDown
    Private WithEvents LabelInt As System.Windows.Forms.Label
    Private WithEvents LabelTempInt As System.Windows.Forms.Label
    Private WithEvents LabelExt As System.Windows.Forms.Label
    Private WithEvents LabelTempExt As System.Windows.Forms.Label

End Class
