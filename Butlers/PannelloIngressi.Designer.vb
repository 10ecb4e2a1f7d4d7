<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloIngressi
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.AdvancedPanel3 = New Butlers.AdvancedPanel()
        Me.NumericIn1delay = New System.Windows.Forms.NumericUpDown()
        Me.In1delay = New System.Windows.Forms.Label()
        Me.AdvancedPanel2 = New Butlers.AdvancedPanel()
        Me.Sms1open = New Butlers.SmsTextbox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.In1opened = New System.Windows.Forms.Label()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.In1closed = New System.Windows.Forms.Label()
        Me.Sms1close = New Butlers.SmsTextbox()
        Me.AdvancedPanel8 = New Butlers.AdvancedPanel()
        Me.boxInput1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.AdvancedPanel4 = New Butlers.AdvancedPanel()
        Me.NumericIn2delay = New System.Windows.Forms.NumericUpDown()
        Me.In2delay = New System.Windows.Forms.Label()
        Me.AdvancedPanel5 = New Butlers.AdvancedPanel()
        Me.Sms2open = New Butlers.SmsTextbox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.In2opened = New System.Windows.Forms.Label()
        Me.AdvancedPanel6 = New Butlers.AdvancedPanel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.In2closed = New System.Windows.Forms.Label()
        Me.Sms2close = New Butlers.SmsTextbox()
        Me.AdvancedPanel7 = New Butlers.AdvancedPanel()
        Me.boxInput2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1.SuspendLayout()
        Me.AdvancedPanel3.SuspendLayout()
        CType(Me.NumericIn1delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel2.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel1.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.AdvancedPanel4.SuspendLayout()
        CType(Me.NumericIn2delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel7.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.AdvancedPanel3)
        Me.Panel1.Controls.Add(Me.AdvancedPanel2)
        Me.Panel1.Controls.Add(Me.AdvancedPanel1)
        Me.Panel1.Controls.Add(Me.AdvancedPanel8)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(624, 210)
        Me.Panel1.TabIndex = 70
        '
        'AdvancedPanel3
        '
        Me.AdvancedPanel3.Controls.Add(Me.NumericIn1delay)
        Me.AdvancedPanel3.Controls.Add(Me.In1delay)
        Me.AdvancedPanel3.Location = New System.Drawing.Point(470, 79)
        Me.AdvancedPanel3.Name = "AdvancedPanel3"
        Me.AdvancedPanel3.Size = New System.Drawing.Size(154, 82)
        Me.AdvancedPanel3.TabIndex = 109
        '
        'NumericIn1delay
        '
        Me.NumericIn1delay.DecimalPlaces = 1
        Me.NumericIn1delay.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericIn1delay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericIn1delay.Location = New System.Drawing.Point(32, 27)
        Me.NumericIn1delay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericIn1delay.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericIn1delay.Name = "NumericIn1delay"
        Me.NumericIn1delay.Size = New System.Drawing.Size(96, 29)
        Me.NumericIn1delay.TabIndex = 74
        Me.NumericIn1delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericIn1delay.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'In1delay
        '
        Me.In1delay.AutoSize = True
        Me.In1delay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1delay.Location = New System.Drawing.Point(7, 5)
        Me.In1delay.Name = "In1delay"
        Me.In1delay.Size = New System.Drawing.Size(81, 13)
        Me.In1delay.TabIndex = 75
        Me.In1delay.Text = "Delay seconds"
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.Controls.Add(Me.Sms1open)
        Me.AdvancedPanel2.Controls.Add(Me.PictureBox8)
        Me.AdvancedPanel2.Controls.Add(Me.In1opened)
        Me.AdvancedPanel2.Location = New System.Drawing.Point(0, 117)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Size = New System.Drawing.Size(464, 79)
        Me.AdvancedPanel2.TabIndex = 108
        '
        'Sms1open
        '
        Me.Sms1open.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms1open.Location = New System.Drawing.Point(91, 21)
        Me.Sms1open.MaxLength = 60
        Me.Sms1open.Multiline = True
        Me.Sms1open.Name = "Sms1open"
        Me.Sms1open.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms1open.Size = New System.Drawing.Size(364, 50)
        Me.Sms1open.TabIndex = 69
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources.Project12
        Me.PictureBox8.Location = New System.Drawing.Point(8, 21)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 73
        Me.PictureBox8.TabStop = False
        '
        'In1opened
        '
        Me.In1opened.AutoSize = True
        Me.In1opened.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1opened.Location = New System.Drawing.Point(7, 5)
        Me.In1opened.Name = "In1opened"
        Me.In1opened.Size = New System.Drawing.Size(305, 13)
        Me.In1opened.TabIndex = 71
        Me.In1opened.Text = "When contact has been OPENED, send the following sms:"
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.Controls.Add(Me.PictureBox5)
        Me.AdvancedPanel1.Controls.Add(Me.In1closed)
        Me.AdvancedPanel1.Controls.Add(Me.Sms1close)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(0, 32)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(464, 79)
        Me.AdvancedPanel1.TabIndex = 107
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources.Project11
        Me.PictureBox5.Location = New System.Drawing.Point(8, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 72
        Me.PictureBox5.TabStop = False
        '
        'In1closed
        '
        Me.In1closed.AutoSize = True
        Me.In1closed.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In1closed.Location = New System.Drawing.Point(7, 5)
        Me.In1closed.Name = "In1closed"
        Me.In1closed.Size = New System.Drawing.Size(302, 13)
        Me.In1closed.TabIndex = 70
        Me.In1closed.Text = "When contact has been CLOSED, send the following sms:"
        '
        'Sms1close
        '
        Me.Sms1close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms1close.Location = New System.Drawing.Point(91, 21)
        Me.Sms1close.MaxLength = 60
        Me.Sms1close.Multiline = True
        Me.Sms1close.Name = "Sms1close"
        Me.Sms1close.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms1close.Size = New System.Drawing.Size(364, 50)
        Me.Sms1close.TabIndex = 68
        '
        'AdvancedPanel8
        '
        Me.AdvancedPanel8.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel8.Controls.Add(Me.boxInput1)
        Me.AdvancedPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedPanel8.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel8.Name = "AdvancedPanel8"
        Me.AdvancedPanel8.Size = New System.Drawing.Size(624, 26)
        Me.AdvancedPanel8.TabIndex = 106
        '
        'boxInput1
        '
        Me.boxInput1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxInput1.Location = New System.Drawing.Point(12, 2)
        Me.boxInput1.Name = "boxInput1"
        Me.boxInput1.Size = New System.Drawing.Size(586, 19)
        Me.boxInput1.TabIndex = 98
        Me.boxInput1.Text = "boxInput1"
        Me.boxInput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.AdvancedPanel4)
        Me.Panel3.Controls.Add(Me.AdvancedPanel5)
        Me.Panel3.Controls.Add(Me.AdvancedPanel6)
        Me.Panel3.Controls.Add(Me.AdvancedPanel7)
        Me.Panel3.Location = New System.Drawing.Point(3, 219)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(624, 210)
        Me.Panel3.TabIndex = 72
        '
        'AdvancedPanel4
        '
        Me.AdvancedPanel4.Controls.Add(Me.NumericIn2delay)
        Me.AdvancedPanel4.Controls.Add(Me.In2delay)
        Me.AdvancedPanel4.Location = New System.Drawing.Point(470, 79)
        Me.AdvancedPanel4.Name = "AdvancedPanel4"
        Me.AdvancedPanel4.Size = New System.Drawing.Size(154, 82)
        Me.AdvancedPanel4.TabIndex = 109
        '
        'NumericIn2delay
        '
        Me.NumericIn2delay.DecimalPlaces = 1
        Me.NumericIn2delay.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericIn2delay.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericIn2delay.Location = New System.Drawing.Point(32, 27)
        Me.NumericIn2delay.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericIn2delay.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NumericIn2delay.Name = "NumericIn2delay"
        Me.NumericIn2delay.Size = New System.Drawing.Size(96, 29)
        Me.NumericIn2delay.TabIndex = 74
        Me.NumericIn2delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericIn2delay.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'In2delay
        '
        Me.In2delay.AutoSize = True
        Me.In2delay.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2delay.Location = New System.Drawing.Point(7, 5)
        Me.In2delay.Name = "In2delay"
        Me.In2delay.Size = New System.Drawing.Size(81, 13)
        Me.In2delay.TabIndex = 75
        Me.In2delay.Text = "Delay seconds"
        '
        'AdvancedPanel5
        '
        Me.AdvancedPanel5.Controls.Add(Me.Sms2open)
        Me.AdvancedPanel5.Controls.Add(Me.PictureBox1)
        Me.AdvancedPanel5.Controls.Add(Me.In2opened)
        Me.AdvancedPanel5.Location = New System.Drawing.Point(0, 117)
        Me.AdvancedPanel5.Name = "AdvancedPanel5"
        Me.AdvancedPanel5.Size = New System.Drawing.Size(464, 79)
        Me.AdvancedPanel5.TabIndex = 108
        '
        'Sms2open
        '
        Me.Sms2open.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms2open.Location = New System.Drawing.Point(91, 21)
        Me.Sms2open.MaxLength = 60
        Me.Sms2open.Multiline = True
        Me.Sms2open.Name = "Sms2open"
        Me.Sms2open.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms2open.Size = New System.Drawing.Size(364, 50)
        Me.Sms2open.TabIndex = 69
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Project12
        Me.PictureBox1.Location = New System.Drawing.Point(8, 21)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 73
        Me.PictureBox1.TabStop = False
        '
        'In2opened
        '
        Me.In2opened.AutoSize = True
        Me.In2opened.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2opened.Location = New System.Drawing.Point(7, 5)
        Me.In2opened.Name = "In2opened"
        Me.In2opened.Size = New System.Drawing.Size(305, 13)
        Me.In2opened.TabIndex = 71
        Me.In2opened.Text = "When contact has been OPENED, send the following sms:"
        '
        'AdvancedPanel6
        '
        Me.AdvancedPanel6.Controls.Add(Me.PictureBox2)
        Me.AdvancedPanel6.Controls.Add(Me.In2closed)
        Me.AdvancedPanel6.Controls.Add(Me.Sms2close)
        Me.AdvancedPanel6.Location = New System.Drawing.Point(0, 32)
        Me.AdvancedPanel6.Name = "AdvancedPanel6"
        Me.AdvancedPanel6.Size = New System.Drawing.Size(464, 79)
        Me.AdvancedPanel6.TabIndex = 107
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.Project11
        Me.PictureBox2.Location = New System.Drawing.Point(8, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 72
        Me.PictureBox2.TabStop = False
        '
        'In2closed
        '
        Me.In2closed.AutoSize = True
        Me.In2closed.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.In2closed.Location = New System.Drawing.Point(7, 5)
        Me.In2closed.Name = "In2closed"
        Me.In2closed.Size = New System.Drawing.Size(302, 13)
        Me.In2closed.TabIndex = 70
        Me.In2closed.Text = "When contact has been CLOSED, send the following sms:"
        '
        'Sms2close
        '
        Me.Sms2close.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Sms2close.Location = New System.Drawing.Point(91, 21)
        Me.Sms2close.MaxLength = 60
        Me.Sms2close.Multiline = True
        Me.Sms2close.Name = "Sms2close"
        Me.Sms2close.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.Sms2close.Size = New System.Drawing.Size(364, 50)
        Me.Sms2close.TabIndex = 68
        '
        'AdvancedPanel7
        '
        Me.AdvancedPanel7.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel7.Controls.Add(Me.boxInput2)
        Me.AdvancedPanel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedPanel7.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel7.Name = "AdvancedPanel7"
        Me.AdvancedPanel7.Size = New System.Drawing.Size(624, 26)
        Me.AdvancedPanel7.TabIndex = 106
        '
        'boxInput2
        '
        Me.boxInput2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxInput2.Location = New System.Drawing.Point(12, 2)
        Me.boxInput2.Name = "boxInput2"
        Me.boxInput2.Size = New System.Drawing.Size(586, 19)
        Me.boxInput2.TabIndex = 98
        Me.boxInput2.Text = "boxInput2"
        Me.boxInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(630, 432)
        Me.TableLayoutPanel1.TabIndex = 73
        '
        'PannelloIngressi
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CausesValidation = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloIngressi"
        Me.Size = New System.Drawing.Size(630, 432)
        Me.Panel1.ResumeLayout(False)
        Me.AdvancedPanel3.ResumeLayout(False)
        Me.AdvancedPanel3.PerformLayout()
        CType(Me.NumericIn1delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel2.ResumeLayout(False)
        Me.AdvancedPanel2.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.AdvancedPanel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.AdvancedPanel4.ResumeLayout(False)
        Me.AdvancedPanel4.PerformLayout()
        CType(Me.NumericIn2delay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel5.ResumeLayout(False)
        Me.AdvancedPanel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel6.ResumeLayout(False)
        Me.AdvancedPanel6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel7.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents Panel1 As System.Windows.Forms.Panel
    Private WithEvents AdvancedPanel8 As Butlers.AdvancedPanel
    Private WithEvents boxInput1 As System.Windows.Forms.Label
    Private WithEvents In1delay As System.Windows.Forms.Label
    Private WithEvents NumericIn1delay As System.Windows.Forms.NumericUpDown
    Private WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Private WithEvents Sms1close As Butlers.SmsTextbox
    Private WithEvents In1opened As System.Windows.Forms.Label
    Private WithEvents Sms1open As Butlers.SmsTextbox
    Private WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Private WithEvents In1closed As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel3 As Butlers.AdvancedPanel
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Private WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents AdvancedPanel4 As Butlers.AdvancedPanel
    Private WithEvents NumericIn2delay As System.Windows.Forms.NumericUpDown
    Private WithEvents In2delay As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel5 As Butlers.AdvancedPanel
    Private WithEvents Sms2open As Butlers.SmsTextbox
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents In2opened As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel6 As Butlers.AdvancedPanel
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents In2closed As System.Windows.Forms.Label
    Private WithEvents Sms2close As Butlers.SmsTextbox
    Private WithEvents AdvancedPanel7 As Butlers.AdvancedPanel
    Private WithEvents boxInput2 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel

End Class
