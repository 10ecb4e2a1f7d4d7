<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PannelloStato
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
    'Può essere modificata utilizzando Progettazione Windows Form.  
    'Non modificarla utilizzando l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedPanel0 = New Butlers.AdvancedPanel
        Me.AdvancedPanel8 = New Butlers.AdvancedPanel
        Me.boxPassword = New System.Windows.Forms.Label
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelSmsc = New System.Windows.Forms.Label
        Me.LabelSegnale = New System.Windows.Forms.Label
        Me.LabelOperatore = New System.Windows.Forms.Label
        Me.LabelImei = New System.Windows.Forms.Label
        Me.LabelImsi = New System.Windows.Forms.Label
        Me.LabelSimpres = New System.Windows.Forms.Label
        Me.LabelCredito = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBoxSignal = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelOut2 = New System.Windows.Forms.Label
        Me.LabelModello = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.LabelFirmware = New System.Windows.Forms.Label
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelHardware = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox18 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.LabelOut = New System.Windows.Forms.Label
        Me.LabelInput2 = New System.Windows.Forms.Label
        Me.LabelInput1 = New System.Windows.Forms.Label
        Me.LabelPower = New System.Windows.Forms.Label
        Me.LabelSmsCounter = New System.Windows.Forms.Label
        Me.LabelPurchase = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.PictureBoxInput2 = New System.Windows.Forms.PictureBox
        Me.PictureBoxInput1 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.AdvancedPanel2 = New Butlers.AdvancedPanel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DataOra = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Evento = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ContextMenuStrip1.SuspendLayout()
        Me.AdvancedPanel0.SuspendLayout()
        Me.AdvancedPanel8.SuspendLayout()
        Me.AdvancedPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBoxSignal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInput2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdvancedPanel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.AutoSize = True
        Me.TableLayoutPanel10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 1
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(718, 0)
        Me.TableLayoutPanel10.TabIndex = 103
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(122, 54)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem1.Text = "Clear log"
        '
        'AdvancedPanel0
        '
        Me.AdvancedPanel0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AdvancedPanel0.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel0.BorderThick = 0
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel8)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel1)
        Me.AdvancedPanel0.Controls.Add(Me.AdvancedPanel2)
        Me.AdvancedPanel0.Location = New System.Drawing.Point(3, 0)
        Me.AdvancedPanel0.Name = "AdvancedPanel0"
        Me.AdvancedPanel0.Size = New System.Drawing.Size(700, 434)
        Me.AdvancedPanel0.TabIndex = 113
        '
        'AdvancedPanel8
        '
        Me.AdvancedPanel8.AutoSize = True
        Me.AdvancedPanel8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AdvancedPanel8.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel8.BorderThick = 0
        Me.AdvancedPanel8.Controls.Add(Me.boxPassword)
        Me.AdvancedPanel8.Dock = System.Windows.Forms.DockStyle.Top
        Me.AdvancedPanel8.Location = New System.Drawing.Point(0, 0)
        Me.AdvancedPanel8.Name = "AdvancedPanel8"
        Me.AdvancedPanel8.Size = New System.Drawing.Size(700, 29)
        Me.AdvancedPanel8.TabIndex = 111
        '
        'boxPassword
        '
        Me.boxPassword.AutoSize = True
        Me.boxPassword.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "GUIcolor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.boxPassword.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxPassword.ForeColor = My.MySettings.Default.GUIcolor
        Me.boxPassword.Location = New System.Drawing.Point(3, 4)
        Me.boxPassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.boxPassword.Name = "boxPassword"
        Me.boxPassword.Size = New System.Drawing.Size(111, 21)
        Me.boxPassword.TabIndex = 98
        Me.boxPassword.Text = "boxPassword"
        Me.boxPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel1.BorderThick = 0
        Me.AdvancedPanel1.Controls.Add(Me.TableLayoutPanel4)
        Me.AdvancedPanel1.Controls.Add(Me.TableLayoutPanel8)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(11, 35)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(679, 239)
        Me.AdvancedPanel1.TabIndex = 105
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel4.ColumnCount = 3
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSmsc, 2, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSegnale, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelOperatore, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelImei, 2, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelImsi, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelSimpres, 2, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelCredito, 2, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.Label7, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBoxSignal, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.Label8, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox6, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label9, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox2, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label14, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox7, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label15, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox11, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.Label5, 1, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox4, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.Label6, 1, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox5, 0, 6)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(50, 4)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(267, 226)
        Me.TableLayoutPanel4.TabIndex = 94
        '
        'LabelSmsc
        '
        Me.LabelSmsc.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelSmsc.AutoSize = True
        Me.LabelSmsc.Location = New System.Drawing.Point(118, 136)
        Me.LabelSmsc.Name = "LabelSmsc"
        Me.LabelSmsc.Size = New System.Drawing.Size(25, 15)
        Me.LabelSmsc.TabIndex = 104
        Me.LabelSmsc.Text = "......"
        Me.LabelSmsc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSegnale
        '
        Me.LabelSegnale.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelSegnale.AutoSize = True
        Me.LabelSegnale.Location = New System.Drawing.Point(118, 8)
        Me.LabelSegnale.Name = "LabelSegnale"
        Me.LabelSegnale.Size = New System.Drawing.Size(25, 15)
        Me.LabelSegnale.TabIndex = 101
        Me.LabelSegnale.Text = "......"
        Me.LabelSegnale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelOperatore
        '
        Me.LabelOperatore.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelOperatore.AutoSize = True
        Me.LabelOperatore.Location = New System.Drawing.Point(118, 40)
        Me.LabelOperatore.Name = "LabelOperatore"
        Me.LabelOperatore.Size = New System.Drawing.Size(25, 15)
        Me.LabelOperatore.TabIndex = 65
        Me.LabelOperatore.Text = "......"
        Me.LabelOperatore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelImei
        '
        Me.LabelImei.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelImei.AutoSize = True
        Me.LabelImei.Location = New System.Drawing.Point(118, 72)
        Me.LabelImei.Name = "LabelImei"
        Me.LabelImei.Size = New System.Drawing.Size(25, 15)
        Me.LabelImei.TabIndex = 67
        Me.LabelImei.Text = "......"
        Me.LabelImei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelImsi
        '
        Me.LabelImsi.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelImsi.AutoSize = True
        Me.LabelImsi.Location = New System.Drawing.Point(118, 104)
        Me.LabelImsi.Name = "LabelImsi"
        Me.LabelImsi.Size = New System.Drawing.Size(25, 15)
        Me.LabelImsi.TabIndex = 103
        Me.LabelImsi.Text = "......"
        Me.LabelImsi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSimpres
        '
        Me.LabelSimpres.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelSimpres.AutoSize = True
        Me.LabelSimpres.Location = New System.Drawing.Point(118, 168)
        Me.LabelSimpres.Name = "LabelSimpres"
        Me.LabelSimpres.Size = New System.Drawing.Size(25, 15)
        Me.LabelSimpres.TabIndex = 65
        Me.LabelSimpres.Text = "......"
        Me.LabelSimpres.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelCredito
        '
        Me.LabelCredito.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelCredito.AutoSize = True
        Me.LabelCredito.Location = New System.Drawing.Point(118, 201)
        Me.LabelCredito.Name = "LabelCredito"
        Me.LabelCredito.Size = New System.Drawing.Size(25, 15)
        Me.LabelCredito.TabIndex = 67
        Me.LabelCredito.Text = "......"
        Me.LabelCredito.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(43, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 15)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "GSM signal:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBoxSignal
        '
        Me.PictureBoxSignal.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxSignal.Image = My.Resources.Resources.signal5
        Me.PictureBoxSignal.Location = New System.Drawing.Point(4, 4)
        Me.PictureBoxSignal.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxSignal.Name = "PictureBoxSignal"
        Me.PictureBoxSignal.Size = New System.Drawing.Size(32, 24)
        Me.PictureBoxSignal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxSignal.TabIndex = 100
        Me.PictureBoxSignal.TabStop = False
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(55, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 15)
        Me.Label8.TabIndex = 64
        Me.Label8.Text = "Operator:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox6
        '
        Me.PictureBox6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox6.Image = My.Resources.Resources.transmit_blue
        Me.PictureBox6.Location = New System.Drawing.Point(4, 36)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox6.TabIndex = 99
        Me.PictureBox6.TabStop = False
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(79, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(33, 15)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "IMEI:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox2.Location = New System.Drawing.Point(4, 68)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 106
        Me.PictureBox2.TabStop = False
        '
        'Label14
        '
        Me.Label14.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(56, 104)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 15)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "SIM IMSI:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox7.Location = New System.Drawing.Point(4, 100)
        Me.PictureBox7.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 107
        Me.PictureBox7.TabStop = False
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(71, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(41, 15)
        Me.Label15.TabIndex = 105
        Me.Label15.Tag = "SMS Service Center Address"
        Me.Label15.Text = "SMSC:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox11
        '
        Me.PictureBox11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox11.Location = New System.Drawing.Point(4, 132)
        Me.PictureBox11.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 108
        Me.PictureBox11.TabStop = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(48, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 15)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Sim status:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox4.Image = My.Resources.Resources.card_chip_gold
        Me.PictureBox4.Location = New System.Drawing.Point(6, 164)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(28, 24)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabIndex = 98
        Me.PictureBox4.TabStop = False
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(49, 201)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 15)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Sim credit:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox5.Image = My.Resources.Resources.money
        Me.PictureBox5.Location = New System.Drawing.Point(4, 197)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 24)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox5.TabIndex = 98
        Me.PictureBox5.TabStop = False
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel8.ColumnCount = 3
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.LabelOut2, 2, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelModello, 2, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Label13, 1, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.Label2, 1, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox9, 0, 9)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelFirmware, 2, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.TableLayoutPanel2, 2, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox18, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox13, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelOut, 2, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelInput2, 2, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelInput1, 2, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelPower, 2, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelSmsCounter, 2, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.LabelPurchase, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label12, 1, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.Label11, 1, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.Label4, 1, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label18, 1, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.Label19, 1, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBoxInput2, 0, 7)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBoxInput1, 0, 6)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox3, 0, 5)
        Me.TableLayoutPanel8.Controls.Add(Me.Label3, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox12, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox1, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label10, 1, 8)
        Me.TableLayoutPanel8.Controls.Add(Me.PictureBox8, 0, 8)
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(336, 4)
        Me.TableLayoutPanel8.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 10
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(293, 226)
        Me.TableLayoutPanel8.TabIndex = 94
        '
        'LabelOut2
        '
        Me.LabelOut2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelOut2.AutoEllipsis = True
        Me.LabelOut2.AutoSize = True
        Me.LabelOut2.Location = New System.Drawing.Point(140, 207)
        Me.LabelOut2.Name = "LabelOut2"
        Me.LabelOut2.Size = New System.Drawing.Size(25, 15)
        Me.LabelOut2.TabIndex = 111
        Me.LabelOut2.Text = "......"
        Me.LabelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelModello
        '
        Me.LabelModello.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelModello.AutoSize = True
        Me.LabelModello.Location = New System.Drawing.Point(140, 4)
        Me.LabelModello.Name = "LabelModello"
        Me.LabelModello.Size = New System.Drawing.Size(25, 15)
        Me.LabelModello.TabIndex = 91
        Me.LabelModello.Text = "......"
        Me.LabelModello.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label13.AutoEllipsis = True
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(43, 207)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 15)
        Me.Label13.TabIndex = 110
        Me.Label13.Text = "Output 2 status:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label2.AutoEllipsis = True
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 15)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Hw version:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox9.Image = My.Resources.Resources.red
        Me.PictureBox9.Location = New System.Drawing.Point(10, 205)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox9.TabIndex = 109
        Me.PictureBox9.TabStop = False
        '
        'LabelFirmware
        '
        Me.LabelFirmware.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelFirmware.AutoSize = True
        Me.LabelFirmware.Location = New System.Drawing.Point(140, 50)
        Me.LabelFirmware.Name = "LabelFirmware"
        Me.LabelFirmware.Size = New System.Drawing.Size(25, 15)
        Me.LabelFirmware.TabIndex = 67
        Me.LabelFirmware.Text = "......"
        Me.LabelFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.LabelHardware, 1, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(137, 27)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(31, 15)
        Me.TableLayoutPanel2.TabIndex = 95
        '
        'LabelHardware
        '
        Me.LabelHardware.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelHardware.AutoSize = True
        Me.LabelHardware.Location = New System.Drawing.Point(3, 0)
        Me.LabelHardware.Name = "LabelHardware"
        Me.LabelHardware.Size = New System.Drawing.Size(25, 15)
        Me.LabelHardware.TabIndex = 95
        Me.LabelHardware.Text = "......"
        Me.LabelHardware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label1.AutoEllipsis = True
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(52, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 15)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Device model:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox18
        '
        Me.PictureBox18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox18.Location = New System.Drawing.Point(4, 69)
        Me.PictureBox18.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(32, 23)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox18.TabIndex = 105
        Me.PictureBox18.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox13.Image = My.Resources.Resources.device
        Me.PictureBox13.Location = New System.Drawing.Point(4, 0)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(32, 23)
        Me.PictureBox13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox13.TabIndex = 81
        Me.PictureBox13.TabStop = False
        '
        'LabelOut
        '
        Me.LabelOut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelOut.AutoEllipsis = True
        Me.LabelOut.AutoSize = True
        Me.LabelOut.Location = New System.Drawing.Point(140, 186)
        Me.LabelOut.Name = "LabelOut"
        Me.LabelOut.Size = New System.Drawing.Size(25, 15)
        Me.LabelOut.TabIndex = 107
        Me.LabelOut.Text = "......"
        Me.LabelOut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelInput2
        '
        Me.LabelInput2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelInput2.AutoSize = True
        Me.LabelInput2.Location = New System.Drawing.Point(140, 165)
        Me.LabelInput2.Name = "LabelInput2"
        Me.LabelInput2.Size = New System.Drawing.Size(25, 15)
        Me.LabelInput2.TabIndex = 67
        Me.LabelInput2.Text = "......"
        Me.LabelInput2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelInput1
        '
        Me.LabelInput1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelInput1.AutoSize = True
        Me.LabelInput1.Location = New System.Drawing.Point(140, 142)
        Me.LabelInput1.Name = "LabelInput1"
        Me.LabelInput1.Size = New System.Drawing.Size(25, 15)
        Me.LabelInput1.TabIndex = 65
        Me.LabelInput1.Text = "......"
        Me.LabelInput1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPower
        '
        Me.LabelPower.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelPower.AutoSize = True
        Me.LabelPower.Location = New System.Drawing.Point(140, 119)
        Me.LabelPower.Name = "LabelPower"
        Me.LabelPower.Size = New System.Drawing.Size(25, 15)
        Me.LabelPower.TabIndex = 91
        Me.LabelPower.Text = "......"
        Me.LabelPower.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSmsCounter
        '
        Me.LabelSmsCounter.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelSmsCounter.AutoSize = True
        Me.LabelSmsCounter.Location = New System.Drawing.Point(140, 96)
        Me.LabelSmsCounter.Name = "LabelSmsCounter"
        Me.LabelSmsCounter.Size = New System.Drawing.Size(25, 15)
        Me.LabelSmsCounter.TabIndex = 102
        Me.LabelSmsCounter.Text = "......"
        Me.LabelSmsCounter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPurchase
        '
        Me.LabelPurchase.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.LabelPurchase.AutoSize = True
        Me.LabelPurchase.Location = New System.Drawing.Point(140, 73)
        Me.LabelPurchase.Name = "LabelPurchase"
        Me.LabelPurchase.Size = New System.Drawing.Size(25, 15)
        Me.LabelPurchase.TabIndex = 101
        Me.LabelPurchase.Text = "......"
        Me.LabelPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label12.AutoEllipsis = True
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(53, 165)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 15)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Input 2 status:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label11.AutoEllipsis = True
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(53, 142)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 15)
        Me.Label11.TabIndex = 64
        Me.Label11.Text = "Input 1 status:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label4.AutoEllipsis = True
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(57, 119)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 15)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "Power status:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label18.AutoEllipsis = True
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(58, 96)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 15)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "Sms counter:"
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label19.AutoEllipsis = True
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(76, 73)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(58, 15)
        Me.Label19.TabIndex = 102
        Me.Label19.Text = "Purchase:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBoxInput2
        '
        Me.PictureBoxInput2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxInput2.Image = My.Resources.Resources.opened
        Me.PictureBoxInput2.Location = New System.Drawing.Point(4, 161)
        Me.PictureBoxInput2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxInput2.Name = "PictureBoxInput2"
        Me.PictureBoxInput2.Size = New System.Drawing.Size(32, 23)
        Me.PictureBoxInput2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxInput2.TabIndex = 98
        Me.PictureBoxInput2.TabStop = False
        '
        'PictureBoxInput1
        '
        Me.PictureBoxInput1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBoxInput1.Image = My.Resources.Resources.opened
        Me.PictureBoxInput1.Location = New System.Drawing.Point(4, 138)
        Me.PictureBoxInput1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBoxInput1.Name = "PictureBoxInput1"
        Me.PictureBoxInput1.Size = New System.Drawing.Size(32, 23)
        Me.PictureBoxInput1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxInput1.TabIndex = 98
        Me.PictureBoxInput1.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox3.Image = My.Resources.Resources.battery_plug
        Me.PictureBox3.Location = New System.Drawing.Point(8, 116)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(24, 20)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 81
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label3.AutoEllipsis = True
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 15)
        Me.Label3.TabIndex = 66
        Me.Label3.Text = "Firmware:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox12
        '
        Me.PictureBox12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox12.Location = New System.Drawing.Point(4, 23)
        Me.PictureBox12.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 23)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox12.TabIndex = 104
        Me.PictureBox12.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.Image = My.Resources.Resources.chipset
        Me.PictureBox1.Location = New System.Drawing.Point(10, 47)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 98
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.Label10.AutoEllipsis = True
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(43, 186)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 15)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "Output 1 status:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox8
        '
        Me.PictureBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox8.Image = My.Resources.Resources.red
        Me.PictureBox8.Location = New System.Drawing.Point(10, 184)
        Me.PictureBox8.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox8.TabIndex = 106
        Me.PictureBox8.TabStop = False
        '
        'AdvancedPanel2
        '
        Me.AdvancedPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AdvancedPanel2.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel2.BorderThick = 0
        Me.AdvancedPanel2.Controls.Add(Me.DataGridView1)
        Me.AdvancedPanel2.Location = New System.Drawing.Point(11, 280)
        Me.AdvancedPanel2.Name = "AdvancedPanel2"
        Me.AdvancedPanel2.Padding = New System.Windows.Forms.Padding(2, 2, 3, 3)
        Me.AdvancedPanel2.Size = New System.Drawing.Size(679, 151)
        Me.AdvancedPanel2.TabIndex = 106
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataOra, Me.Evento})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.EnableHeadersVisualStyles = False
        Me.DataGridView1.Location = New System.Drawing.Point(2, 2)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.RowTemplate.Height = 16
        Me.DataGridView1.RowTemplate.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(674, 146)
        Me.DataGridView1.TabIndex = 94
        '
        'DataOra
        '
        Me.DataOra.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Format = "G"
        Me.DataOra.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataOra.HeaderText = "DateTime"
        Me.DataOra.Name = "DataOra"
        Me.DataOra.ReadOnly = True
        Me.DataOra.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.DataOra.Width = 120
        '
        'Evento
        '
        Me.Evento.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Evento.DefaultCellStyle = DataGridViewCellStyle4
        Me.Evento.HeaderText = "Event"
        Me.Evento.Name = "Evento"
        Me.Evento.ReadOnly = True
        Me.Evento.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PannelloStato
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.AdvancedPanel0)
        Me.Controls.Add(Me.TableLayoutPanel10)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "PannelloStato"
        Me.Size = New System.Drawing.Size(718, 437)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.AdvancedPanel0.ResumeLayout(False)
        Me.AdvancedPanel0.PerformLayout()
        Me.AdvancedPanel8.ResumeLayout(False)
        Me.AdvancedPanel8.PerformLayout()
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBoxSignal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInput2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdvancedPanel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents TableLayoutPanel10 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AdvancedPanel2 As Butlers.AdvancedPanel
    Private WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataOra As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Evento As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AdvancedPanel1 As Butlers.AdvancedPanel
    Private WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelSmsc As System.Windows.Forms.Label
    Private WithEvents LabelSegnale As System.Windows.Forms.Label
    Private WithEvents LabelOperatore As System.Windows.Forms.Label
    Private WithEvents LabelImei As System.Windows.Forms.Label
    Private WithEvents LabelImsi As System.Windows.Forms.Label
    Private WithEvents LabelSimpres As System.Windows.Forms.Label
    Private WithEvents LabelCredito As System.Windows.Forms.Label
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents PictureBoxSignal As System.Windows.Forms.PictureBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Private WithEvents Label15 As System.Windows.Forms.Label
    Private WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Private WithEvents Label5 As System.Windows.Forms.Label
    Private WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Private WithEvents TableLayoutPanel8 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelModello As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents LabelFirmware As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents LabelHardware As System.Windows.Forms.Label
    Private WithEvents Label1 As System.Windows.Forms.Label
    Private WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Private WithEvents LabelOut As System.Windows.Forms.Label
    Private WithEvents LabelInput2 As System.Windows.Forms.Label
    Private WithEvents LabelInput1 As System.Windows.Forms.Label
    Private WithEvents LabelPower As System.Windows.Forms.Label
    Private WithEvents LabelSmsCounter As System.Windows.Forms.Label
    Private WithEvents LabelPurchase As System.Windows.Forms.Label
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents Label4 As System.Windows.Forms.Label
    Private WithEvents Label18 As System.Windows.Forms.Label
    Private WithEvents Label19 As System.Windows.Forms.Label
    Private WithEvents PictureBoxInput2 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBoxInput1 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Private WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents AdvancedPanel0 As Butlers.AdvancedPanel
    Friend WithEvents AdvancedPanel8 As Butlers.AdvancedPanel
    Private WithEvents boxPassword As System.Windows.Forms.Label
    Private WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents LabelOut2 As System.Windows.Forms.Label

End Class
