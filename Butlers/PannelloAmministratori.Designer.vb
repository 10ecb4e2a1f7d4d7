<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloAmministratori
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
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.PasswordTextbox1 = New Butlers.PasswordTextbox()
        Me.LabelAdmins = New System.Windows.Forms.Label()
        Me.TextBoxAdmin1 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdmin2 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdmin3 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdmin4 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdmin5 = New System.Windows.Forms.TextBox()
        Me.TextBoxAdmin6 = New System.Windows.Forms.TextBox()
        Me.AdvancedPanel1.SuspendLayout()
        Me.AdvancedPanel2.SuspendLayout()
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
        Me.LabelMain.Text = "Password and administrators"
        Me.LabelMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel2.Controls.Add(Me.LabelPassword)
        Me.AdvancedPanel2.Controls.Add(Me.PasswordTextbox1)
        Me.AdvancedPanel2.Controls.Add(Me.LabelAdmins)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin1)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin2)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin3)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin4)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin5)
        Me.AdvancedPanel2.Controls.Add(Me.TextBoxAdmin6)
        Me.AdvancedPanel2.Location = New System.Drawing.Point(0, 29)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Size = New System.Drawing.Size(700, 272)
        Me.AdvancedPanel2.TabIndex = 1
        '
        'LabelPassword
        '
        Me.LabelPassword.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassword.Location = New System.Drawing.Point(14, 12)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(300, 20)
        Me.LabelPassword.TabIndex = 0
        Me.LabelPassword.Text = "Device password"
        '
        'PasswordTextbox1
        '
        Me.PasswordTextbox1.Location = New System.Drawing.Point(40, 36)
        Me.PasswordTextbox1.Name = "PasswordTextbox1"
        Me.PasswordTextbox1.Size = New System.Drawing.Size(80, 22)
        Me.PasswordTextbox1.TabIndex = 1
        '
        'LabelAdmins
        '
        Me.LabelAdmins.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdmins.Location = New System.Drawing.Point(14, 76)
        Me.LabelAdmins.Name = "LabelAdmins"
        Me.LabelAdmins.Size = New System.Drawing.Size(300, 20)
        Me.LabelAdmins.TabIndex = 2
        Me.LabelAdmins.Text = "Administrator numbers"
        '
        'TextBoxAdmin1
        '
        Me.TextBoxAdmin1.Location = New System.Drawing.Point(40, 100)
        Me.TextBoxAdmin1.MaxLength = 20
        Me.TextBoxAdmin1.Name = "TextBoxAdmin1"
        Me.TextBoxAdmin1.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin1.TabIndex = 3
        '
        'TextBoxAdmin2
        '
        Me.TextBoxAdmin2.Location = New System.Drawing.Point(40, 128)
        Me.TextBoxAdmin2.MaxLength = 20
        Me.TextBoxAdmin2.Name = "TextBoxAdmin2"
        Me.TextBoxAdmin2.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin2.TabIndex = 4
        '
        'TextBoxAdmin3
        '
        Me.TextBoxAdmin3.Location = New System.Drawing.Point(40, 156)
        Me.TextBoxAdmin3.MaxLength = 20
        Me.TextBoxAdmin3.Name = "TextBoxAdmin3"
        Me.TextBoxAdmin3.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin3.TabIndex = 5
        '
        'TextBoxAdmin4
        '
        Me.TextBoxAdmin4.Location = New System.Drawing.Point(40, 184)
        Me.TextBoxAdmin4.MaxLength = 20
        Me.TextBoxAdmin4.Name = "TextBoxAdmin4"
        Me.TextBoxAdmin4.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin4.TabIndex = 6
        '
        'TextBoxAdmin5
        '
        Me.TextBoxAdmin5.Location = New System.Drawing.Point(40, 212)
        Me.TextBoxAdmin5.MaxLength = 20
        Me.TextBoxAdmin5.Name = "TextBoxAdmin5"
        Me.TextBoxAdmin5.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin5.TabIndex = 7
        '
        'TextBoxAdmin6
        '
        Me.TextBoxAdmin6.Location = New System.Drawing.Point(40, 240)
        Me.TextBoxAdmin6.MaxLength = 20
        Me.TextBoxAdmin6.Name = "TextBoxAdmin6"
        Me.TextBoxAdmin6.Size = New System.Drawing.Size(200, 22)
        Me.TextBoxAdmin6.TabIndex = 8
        '
        'PannelloAmministratori
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.AdvancedPanel1)
        Me.Controls.Add(Me.AdvancedPanel2)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloAmministratori"
        Me.Size = New System.Drawing.Size(706, 304)
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel2.ResumeLayout(False)
        Me.AdvancedPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Friend WithEvents LabelMain As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Private WithEvents LabelPassword As System.Windows.Forms.Label
    Private WithEvents PasswordTextbox1 As Butlers.PasswordTextbox
    Private WithEvents LabelAdmins As System.Windows.Forms.Label
    Private WithEvents TextBoxAdmin1 As System.Windows.Forms.TextBox
    Private WithEvents TextBoxAdmin2 As System.Windows.Forms.TextBox
    Private WithEvents TextBoxAdmin3 As System.Windows.Forms.TextBox
    Private WithEvents TextBoxAdmin4 As System.Windows.Forms.TextBox
    Private WithEvents TextBoxAdmin5 As System.Windows.Forms.TextBox
    Private WithEvents TextBoxAdmin6 As System.Windows.Forms.TextBox

End Class
