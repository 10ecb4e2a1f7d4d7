Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1_FILE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2_STAMPA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3_ESCI = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4_TOOLS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5_LINGUA = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemFr = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemEn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemIt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6_FWUPD = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7_HELP = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8_MANUALE = New System.Windows.Forms.ToolStripMenuItem()
        Me.SMSB12TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem9_UPDATE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemA_ABOUT = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.PannelloProgressbar = New System.Windows.Forms.Panel()
        Me.PanelPrincipale = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PannelloStato1 = New Butlers.PannelloStato()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PannelloAmministratori = New Butlers.PannelloAmministratori()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PannelloTemperatura1 = New Butlers.PannelloTemperatura()
        Me.PannelloSoglieINT = New Butlers.PannelloSoglie()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PannelloAnalogico1 = New Butlers.PannelloAnalogico()
        Me.PannelloSoglieExt = New Butlers.PannelloSoglie()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PannelloRing1 = New Butlers.PannelloRing()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.PannelloIngressi1 = New Butlers.PannelloIngressi()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonLoad = New System.Windows.Forms.Button()
        Me.labelfactory = New System.Windows.Forms.Label()
        Me.labelreset = New System.Windows.Forms.Label()
        Me.labelsave = New System.Windows.Forms.Label()
        Me.ButtonFactory = New System.Windows.Forms.Button()
        Me.labeload = New System.Windows.Forms.Label()
        Me.ButtonReset = New System.Windows.Forms.Button()
        Me.AdvancedPanel1 = New Butlers.AdvancedPanel()
        Me.boxTools = New System.Windows.Forms.Label()
        Me.PannelloCredito1 = New Butlers.PannelloCredito()
        Me.PannelloSim1 = New Butlers.PannelloSim()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.PannelloPulsanti = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ImageButton7 = New Butlers.ImageButton()
        Me.ImageButton6 = New Butlers.ImageButton()
        Me.ImageButton5 = New Butlers.ImageButton()
        Me.ImageButton4 = New Butlers.ImageButton()
        Me.ImageButton3 = New Butlers.ImageButton()
        Me.ImageButton2 = New Butlers.ImageButton()
        Me.ImageButton1 = New Butlers.ImageButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ImageButton8_Aggiorna = New System.Windows.Forms.ToolStripButton()
        Me.ImageButton9_Salva = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.RichiestaStato = New System.ComponentModel.BackgroundWorker()
        Me.Timer2 = New System.Timers.Timer()
        Me.Timer3 = New System.Timers.Timer()
        Me.MenuStrip1.SuspendLayout()
        Me.PannelloProgressbar.SuspendLayout()
        Me.PanelPrincipale.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.AdvancedPanel1.SuspendLayout()
        Me.PannelloPulsanti.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Timer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1_FILE, Me.ToolStripMenuItem4_TOOLS, Me.ToolStripMenuItem7_HELP})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 12
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1_FILE
        '
        Me.ToolStripMenuItem1_FILE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2_STAMPA, Me.ToolStripSeparator1, Me.ToolStripMenuItem3_ESCI})
        Me.ToolStripMenuItem1_FILE.Name = "ToolStripMenuItem1_FILE"
        Me.ToolStripMenuItem1_FILE.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1_FILE.Text = "&File"
        '
        'ToolStripMenuItem2_STAMPA
        '
        Me.ToolStripMenuItem2_STAMPA.Image = CType(resources.GetObject("ToolStripMenuItem2_STAMPA.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2_STAMPA.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripMenuItem2_STAMPA.Name = "ToolStripMenuItem2_STAMPA"
        Me.ToolStripMenuItem2_STAMPA.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2_STAMPA.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem2_STAMPA.Text = "&Print"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(137, 6)
        '
        'ToolStripMenuItem3_ESCI
        '
        Me.ToolStripMenuItem3_ESCI.Name = "ToolStripMenuItem3_ESCI"
        Me.ToolStripMenuItem3_ESCI.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem3_ESCI.Text = "E&xit"
        '
        'ToolStripMenuItem4_TOOLS
        '
        Me.ToolStripMenuItem4_TOOLS.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5_LINGUA, Me.ToolStripMenuItem6_FWUPD})
        Me.ToolStripMenuItem4_TOOLS.Name = "ToolStripMenuItem4_TOOLS"
        Me.ToolStripMenuItem4_TOOLS.Size = New System.Drawing.Size(48, 20)
        Me.ToolStripMenuItem4_TOOLS.Text = "&Tools"
        '
        'ToolStripMenuItem5_LINGUA
        '
        Me.ToolStripMenuItem5_LINGUA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDe, Me.ToolStripMenuItemFr, Me.ToolStripMenuItemEn, Me.ToolStripMenuItemIt})
        Me.ToolStripMenuItem5_LINGUA.Image = My.Resources.Resources.locate
        Me.ToolStripMenuItem5_LINGUA.Name = "ToolStripMenuItem5_LINGUA"
        Me.ToolStripMenuItem5_LINGUA.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem5_LINGUA.Text = "&Languages"
        '
        'ToolStripMenuItemDe
        '
        Me.ToolStripMenuItemDe.Image = My.Resources.Resources.Germany_Flag_icon
        Me.ToolStripMenuItemDe.Name = "ToolStripMenuItemDe"
        Me.ToolStripMenuItemDe.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemDe.Text = "Deutsch"
        '
        'ToolStripMenuItemFr
        '
        Me.ToolStripMenuItemFr.Image = My.Resources.Resources.France_Flag_icon
        Me.ToolStripMenuItemFr.Name = "ToolStripMenuItemFr"
        Me.ToolStripMenuItemFr.ShowShortcutKeys = False
        Me.ToolStripMenuItemFr.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemFr.Text = "Français"
        '
        'ToolStripMenuItemEn
        '
        Me.ToolStripMenuItemEn.Image = My.Resources.Resources.United_Kingdom_flag_icon
        Me.ToolStripMenuItemEn.Name = "ToolStripMenuItemEn"
        Me.ToolStripMenuItemEn.ShowShortcutKeys = False
        Me.ToolStripMenuItemEn.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemEn.Text = "English"
        '
        'ToolStripMenuItemIt
        '
        Me.ToolStripMenuItemIt.Checked = True
        Me.ToolStripMenuItemIt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolStripMenuItemIt.Image = My.Resources.Resources.Italy_Flag_icon
        Me.ToolStripMenuItemIt.Name = "ToolStripMenuItemIt"
        Me.ToolStripMenuItemIt.ShowShortcutKeys = False
        Me.ToolStripMenuItemIt.Size = New System.Drawing.Size(117, 22)
        Me.ToolStripMenuItemIt.Text = "Italiano"
        '
        'ToolStripMenuItem6_FWUPD
        '
        Me.ToolStripMenuItem6_FWUPD.Enabled = False
        Me.ToolStripMenuItem6_FWUPD.Name = "ToolStripMenuItem6_FWUPD"
        Me.ToolStripMenuItem6_FWUPD.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem6_FWUPD.Text = "Firmware update"
        '
        'ToolStripMenuItem7_HELP
        '
        Me.ToolStripMenuItem7_HELP.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8_MANUALE, Me.ToolStripSeparator2, Me.ToolStripMenuItem9_UPDATE, Me.ToolStripMenuItemA_ABOUT})
        Me.ToolStripMenuItem7_HELP.Name = "ToolStripMenuItem7_HELP"
        Me.ToolStripMenuItem7_HELP.Size = New System.Drawing.Size(44, 20)
        Me.ToolStripMenuItem7_HELP.Text = "&Help"
        '
        'ToolStripMenuItem8_MANUALE
        '
        Me.ToolStripMenuItem8_MANUALE.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SMSB12TToolStripMenuItem})
        Me.ToolStripMenuItem8_MANUALE.Name = "ToolStripMenuItem8_MANUALE"
        Me.ToolStripMenuItem8_MANUALE.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem8_MANUALE.Text = "&Contents"
        '
        'SMSB12TToolStripMenuItem
        '
        Me.SMSB12TToolStripMenuItem.Name = "SMSB12TToolStripMenuItem"
        Me.SMSB12TToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.SMSB12TToolStripMenuItem.Text = "SMSB221T"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(168, 6)
        '
        'ToolStripMenuItem9_UPDATE
        '
        Me.ToolStripMenuItem9_UPDATE.Name = "ToolStripMenuItem9_UPDATE"
        Me.ToolStripMenuItem9_UPDATE.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItem9_UPDATE.Text = "Check for Updates"
        '
        'ToolStripMenuItemA_ABOUT
        '
        Me.ToolStripMenuItemA_ABOUT.Name = "ToolStripMenuItemA_ABOUT"
        Me.ToolStripMenuItemA_ABOUT.Size = New System.Drawing.Size(171, 22)
        Me.ToolStripMenuItemA_ABOUT.Text = "&About..."
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 7)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(930, 18)
        Me.ProgressBar1.TabIndex = 48
        '
        'PannelloProgressbar
        '
        Me.PannelloProgressbar.BackColor = System.Drawing.SystemColors.Control
        Me.PannelloProgressbar.Controls.Add(Me.ProgressBar1)
        Me.PannelloProgressbar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PannelloProgressbar.Location = New System.Drawing.Point(0, 573)
        Me.PannelloProgressbar.Name = "PannelloProgressbar"
        Me.PannelloProgressbar.Size = New System.Drawing.Size(944, 32)
        Me.PannelloProgressbar.TabIndex = 49
        '
        'PanelPrincipale
        '
        Me.PanelPrincipale.BackColor = System.Drawing.Color.White
        Me.PanelPrincipale.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelPrincipale.Controls.Add(Me.TabControl1)
        Me.PanelPrincipale.Controls.Add(Me.PannelloPulsanti)
        Me.PanelPrincipale.Controls.Add(Me.ToolStrip1)
        Me.PanelPrincipale.Controls.Add(Me.PannelloProgressbar)
        Me.PanelPrincipale.Controls.Add(Me.StatusStrip1)
        Me.PanelPrincipale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelPrincipale.Location = New System.Drawing.Point(0, 24)
        Me.PanelPrincipale.Name = "PanelPrincipale"
        Me.PanelPrincipale.Size = New System.Drawing.Size(944, 627)
        Me.PanelPrincipale.TabIndex = 55
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.ItemSize = New System.Drawing.Size(0, 1)
        Me.TabControl1.Location = New System.Drawing.Point(146, 25)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(798, 548)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(790, 539)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "TabPage6"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.Controls.Add(Me.PannelloStato1)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(790, 539)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'PannelloStato1
        '
        Me.PannelloStato1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PannelloStato1.AutoSize = True
        Me.PannelloStato1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloStato1.BackColor = System.Drawing.Color.White
        Me.PannelloStato1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloStato1.Location = New System.Drawing.Point(3, 3)
        Me.PannelloStato1.Name = "PannelloStato1"
        Me.PannelloStato1.Size = New System.Drawing.Size(706, 489)
        Me.PannelloStato1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.CausesValidation = False
        Me.TabPage2.Controls.Add(Me.FlowLayoutPanel3)
        Me.TabPage2.ImageIndex = 0
        Me.TabPage2.Location = New System.Drawing.Point(4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(790, 524)
        Me.TabPage2.TabIndex = 0
        Me.TabPage2.ToolTipText = "Settings"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.PannelloAmministratori)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(790, 524)
        Me.FlowLayoutPanel3.TabIndex = 108
        '
        'PannelloAmministratori
        '
        Me.PannelloAmministratori.AutoSize = True
        Me.PannelloAmministratori.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloAmministratori.Location = New System.Drawing.Point(3, 3)
        Me.PannelloAmministratori.MyColor = System.Drawing.Color.DarkOrange
        Me.PannelloAmministratori.Name = "PannelloAmministratori"
        Me.PannelloAmministratori.Password = "0000"
        Me.PannelloAmministratori.Size = New System.Drawing.Size(706, 351)
        Me.PannelloAmministratori.TabIndex = 107
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage3.ImageIndex = 1
        Me.TabPage3.Location = New System.Drawing.Point(4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(790, 524)
        Me.TabPage3.TabIndex = 1
        Me.TabPage3.ToolTipText = "Thermostat"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Controls.Add(Me.PannelloTemperatura1)
        Me.FlowLayoutPanel1.Controls.Add(Me.PannelloSoglieINT)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(790, 524)
        Me.FlowLayoutPanel1.TabIndex = 71
        '
        'PannelloTemperatura1
        '
        Me.PannelloTemperatura1._ISTERESI_AUTOMATICO = 50.0!
        Me.PannelloTemperatura1._SOGLIA_AUTOMATICO = 21
        Me.PannelloTemperatura1._TARATURA_SENSORE_INTERNO = 0
        Me.PannelloTemperatura1._TMODE = 0
        Me.PannelloTemperatura1.AutoSize = True
        Me.PannelloTemperatura1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloTemperatura1.CausesValidation = False
        Me.PannelloTemperatura1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloTemperatura1.Location = New System.Drawing.Point(3, 4)
        Me.PannelloTemperatura1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PannelloTemperatura1.Name = "PannelloTemperatura1"
        Me.PannelloTemperatura1.Size = New System.Drawing.Size(706, 222)
        Me.PannelloTemperatura1.TabIndex = 70
        '
        'PannelloSoglieINT
        '
        Me.PannelloSoglieINT.AutoSize = True
        Me.PannelloSoglieINT.Location = New System.Drawing.Point(3, 233)
        Me.PannelloSoglieINT.maximum = 48.0!
        Me.PannelloSoglieINT.minimun = 1.0!
        Me.PannelloSoglieINT.Name = "PannelloSoglieINT"
        Me.PannelloSoglieINT.sensor_alarm_enabled = False
        Me.PannelloSoglieINT.sensor_alarm_smsbody_high = ""
        Me.PannelloSoglieINT.sensor_alarm_smsbody_low = ""
        Me.PannelloSoglieINT.sensor_alarm_threshold = 200
        Me.PannelloSoglieINT.sensor_alarm_trigger_high = 20.0!
        Me.PannelloSoglieINT.sensor_alarm_trigger_low = 0.0!
        Me.PannelloSoglieINT.Size = New System.Drawing.Size(706, 202)
        Me.PannelloSoglieINT.TabIndex = 71
        Me.PannelloSoglieINT.TitleText = Nothing
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Controls.Add(Me.FlowLayoutPanel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(790, 524)
        Me.TabPage4.TabIndex = 7
        Me.TabPage4.Text = "TabPage7"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.PannelloAnalogico1)
        Me.FlowLayoutPanel4.Controls.Add(Me.PannelloSoglieExt)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(790, 524)
        Me.FlowLayoutPanel4.TabIndex = 2
        '
        'PannelloAnalogico1
        '
        Me.PannelloAnalogico1.ADC_MODE = Butlers.PannelloAnalogico.adc_modes.E0_10V
        Me.PannelloAnalogico1.AutoSize = True
        Me.PannelloAnalogico1.CalibPT100 = 0
        Me.PannelloAnalogico1.CalibPT1000 = 0
        Me.PannelloAnalogico1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloAnalogico1.Location = New System.Drawing.Point(3, 3)
        Me.PannelloAnalogico1.Name = "PannelloAnalogico1"
        Me.PannelloAnalogico1.Size = New System.Drawing.Size(706, 299)
        Me.PannelloAnalogico1.TabIndex = 0
        '
        'PannelloSoglieExt
        '
        Me.PannelloSoglieExt.AutoSize = True
        Me.PannelloSoglieExt.Location = New System.Drawing.Point(3, 308)
        Me.PannelloSoglieExt.maximum = 500.0!
        Me.PannelloSoglieExt.minimun = -95.0!
        Me.PannelloSoglieExt.Name = "PannelloSoglieExt"
        Me.PannelloSoglieExt.sensor_alarm_enabled = False
        Me.PannelloSoglieExt.sensor_alarm_smsbody_high = ""
        Me.PannelloSoglieExt.sensor_alarm_smsbody_low = ""
        Me.PannelloSoglieExt.sensor_alarm_threshold = 200
        Me.PannelloSoglieExt.sensor_alarm_trigger_high = 20.0!
        Me.PannelloSoglieExt.sensor_alarm_trigger_low = 20.0!
        Me.PannelloSoglieExt.Size = New System.Drawing.Size(706, 202)
        Me.PannelloSoglieExt.TabIndex = 1
        Me.PannelloSoglieExt.TitleText = Nothing
        '
        'TabPage5
        '
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Controls.Add(Me.PannelloRing1)
        Me.TabPage5.ImageIndex = 2
        Me.TabPage5.Location = New System.Drawing.Point(4, 5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(790, 524)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.ToolTipText = "Switch"
        '
        'PannelloRing1
        '
        Me.PannelloRing1._PULSE_DELAY = 5
        Me.PannelloRing1._RMODE = 0
        Me.PannelloRing1._SMS_FEEDBACK = 0
        Me.PannelloRing1._SMS_PULSE_TEXT = ""
        Me.PannelloRing1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloRing1.Location = New System.Drawing.Point(4, 4)
        Me.PannelloRing1.MyColor = System.Drawing.Color.DarkOrange
        Me.PannelloRing1.Name = "PannelloRing1"
        Me.PannelloRing1.Size = New System.Drawing.Size(572, 453)
        Me.PannelloRing1.TabIndex = 72
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Controls.Add(Me.PannelloIngressi1)
        Me.TabPage6.ImageIndex = 3
        Me.TabPage6.Location = New System.Drawing.Point(4, 5)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(10)
        Me.TabPage6.Size = New System.Drawing.Size(790, 524)
        Me.TabPage6.TabIndex = 4
        Me.TabPage6.ToolTipText = "Input Alarms"
        '
        'PannelloIngressi1
        '
        Me.PannelloIngressi1._INPUT1_SMS_DELAY = 2.0!
        Me.PannelloIngressi1._INPUT1_TEXT_CLOSE = ""
        Me.PannelloIngressi1._INPUT1_TEXT_OPEN = ""
        Me.PannelloIngressi1._INPUT2_SMS_DELAY = 2.0!
        Me.PannelloIngressi1._INPUT2_TEXT_CLOSE = ""
        Me.PannelloIngressi1._INPUT2_TEXT_OPEN = ""
        Me.PannelloIngressi1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.PannelloIngressi1.AutoSize = True
        Me.PannelloIngressi1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloIngressi1.CausesValidation = False
        Me.PannelloIngressi1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloIngressi1.Location = New System.Drawing.Point(1, 0)
        Me.PannelloIngressi1.MyColor = System.Drawing.Color.DarkOrange
        Me.PannelloIngressi1.Name = "PannelloIngressi1"
        Me.PannelloIngressi1.Size = New System.Drawing.Size(630, 432)
        Me.PannelloIngressi1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.Controls.Add(Me.Panel1)
        Me.TabPage7.Controls.Add(Me.AdvancedPanel1)
        Me.TabPage7.Controls.Add(Me.PannelloCredito1)
        Me.TabPage7.Controls.Add(Me.PannelloSim1)
        Me.TabPage7.ImageIndex = 6
        Me.TabPage7.Location = New System.Drawing.Point(4, 5)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(790, 524)
        Me.TabPage7.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ButtonSave)
        Me.Panel1.Controls.Add(Me.ButtonLoad)
        Me.Panel1.Controls.Add(Me.labelfactory)
        Me.Panel1.Controls.Add(Me.labelreset)
        Me.Panel1.Controls.Add(Me.labelsave)
        Me.Panel1.Controls.Add(Me.ButtonFactory)
        Me.Panel1.Controls.Add(Me.labeload)
        Me.Panel1.Controls.Add(Me.ButtonReset)
        Me.Panel1.Location = New System.Drawing.Point(6, 367)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(632, 64)
        Me.Panel1.TabIndex = 112
        '
        'ButtonSave
        '
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.Image = My.Resources.Resources.disk
        Me.ButtonSave.Location = New System.Drawing.Point(14, 3)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(48, 48)
        Me.ButtonSave.TabIndex = 63
        Me.ButtonSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'ButtonLoad
        '
        Me.ButtonLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonLoad.Image = My.Resources.Resources.folder_table
        Me.ButtonLoad.Location = New System.Drawing.Point(174, 3)
        Me.ButtonLoad.Name = "ButtonLoad"
        Me.ButtonLoad.Size = New System.Drawing.Size(48, 48)
        Me.ButtonLoad.TabIndex = 62
        Me.ButtonLoad.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonLoad.UseVisualStyleBackColor = True
        '
        'labelfactory
        '
        Me.labelfactory.Location = New System.Drawing.Point(382, 5)
        Me.labelfactory.Name = "labelfactory"
        Me.labelfactory.Size = New System.Drawing.Size(88, 43)
        Me.labelfactory.TabIndex = 8
        Me.labelfactory.Text = "Factory settings"
        Me.labelfactory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelreset
        '
        Me.labelreset.Location = New System.Drawing.Point(538, 5)
        Me.labelreset.Name = "labelreset"
        Me.labelreset.Size = New System.Drawing.Size(88, 43)
        Me.labelreset.TabIndex = 9
        Me.labelreset.Text = "Reset device"
        Me.labelreset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'labelsave
        '
        Me.labelsave.Location = New System.Drawing.Point(66, 5)
        Me.labelsave.Name = "labelsave"
        Me.labelsave.Size = New System.Drawing.Size(88, 43)
        Me.labelsave.TabIndex = 67
        Me.labelsave.Text = "Factory settings"
        Me.labelsave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonFactory
        '
        Me.ButtonFactory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonFactory.Image = My.Resources.Resources.factory
        Me.ButtonFactory.Location = New System.Drawing.Point(330, 3)
        Me.ButtonFactory.Name = "ButtonFactory"
        Me.ButtonFactory.Size = New System.Drawing.Size(48, 48)
        Me.ButtonFactory.TabIndex = 6
        Me.ButtonFactory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ButtonFactory.UseVisualStyleBackColor = True
        '
        'labeload
        '
        Me.labeload.Location = New System.Drawing.Point(226, 5)
        Me.labeload.Name = "labeload"
        Me.labeload.Size = New System.Drawing.Size(88, 43)
        Me.labeload.TabIndex = 68
        Me.labeload.Text = "Factory settings"
        Me.labeload.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonReset
        '
        Me.ButtonReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReset.Image = My.Resources.Resources.processor
        Me.ButtonReset.Location = New System.Drawing.Point(486, 3)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(48, 48)
        Me.ButtonReset.TabIndex = 6
        Me.ButtonReset.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'AdvancedPanel1
        '
        Me.AdvancedPanel1.BackColor = System.Drawing.Color.White
        Me.AdvancedPanel1.BorderColor = System.Drawing.Color.Orange
        Me.AdvancedPanel1.BorderThick = 0
        Me.AdvancedPanel1.Controls.Add(Me.boxTools)
        Me.AdvancedPanel1.Location = New System.Drawing.Point(4, 335)
        Me.AdvancedPanel1.Name = "AdvancedPanel1"
        Me.AdvancedPanel1.Size = New System.Drawing.Size(623, 26)
        Me.AdvancedPanel1.TabIndex = 108
        '
        'boxTools
        '
        Me.boxTools.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boxTools.Location = New System.Drawing.Point(12, 2)
        Me.boxTools.Name = "boxTools"
        Me.boxTools.Size = New System.Drawing.Size(586, 19)
        Me.boxTools.TabIndex = 98
        Me.boxTools.Text = "Label9"
        Me.boxTools.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PannelloCredito1
        '
        Me.PannelloCredito1._CMODE = 0
        Me.PannelloCredito1._TEXT_NUMBER = My.Resources.de.String207
        Me.PannelloCredito1._TEXT_SMS = My.Resources.de.String207
        Me.PannelloCredito1.AutoSize = True
        Me.PannelloCredito1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloCredito1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloCredito1.Location = New System.Drawing.Point(371, 4)
        Me.PannelloCredito1.MyColor = System.Drawing.Color.DarkOrange
        Me.PannelloCredito1.Name = "PannelloCredito1"
        Me.PannelloCredito1.Size = New System.Drawing.Size(258, 328)
        Me.PannelloCredito1.TabIndex = 111
        '
        'PannelloSim1
        '
        Me.PannelloSim1._OPERATOR_CODE = Nothing
        Me.PannelloSim1._OPERATOR_MODE = 0
        Me.PannelloSim1._PIN_CODE = ""
        Me.PannelloSim1._PIN_ENABLED = False
        Me.PannelloSim1.BackColor = System.Drawing.Color.White
        Me.PannelloSim1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PannelloSim1.Location = New System.Drawing.Point(4, 4)
        Me.PannelloSim1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PannelloSim1.MyColor = System.Drawing.Color.DarkOrange
        Me.PannelloSim1.Name = "PannelloSim1"
        Me.PannelloSim1.Size = New System.Drawing.Size(362, 325)
        Me.PannelloSim1.TabIndex = 67
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 5)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(790, 524)
        Me.TabPage8.TabIndex = 8
        Me.TabPage8.Text = "TabPage8"
        '
        'PannelloPulsanti
        '
        Me.PannelloPulsanti.AutoSize = True
        Me.PannelloPulsanti.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PannelloPulsanti.BackColor = System.Drawing.SystemColors.Control
        Me.PannelloPulsanti.Controls.Add(Me.TableLayoutPanel2)
        Me.PannelloPulsanti.Dock = System.Windows.Forms.DockStyle.Left
        Me.PannelloPulsanti.Location = New System.Drawing.Point(0, 25)
        Me.PannelloPulsanti.Name = "PannelloPulsanti"
        Me.PannelloPulsanti.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.PannelloPulsanti.Size = New System.Drawing.Size(146, 548)
        Me.PannelloPulsanti.TabIndex = 50
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton7, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton6, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ImageButton1, 0, 0)
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 6)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(140, 350)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'ImageButton7
        '
        Me.ImageButton7.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton7.BackColor = System.Drawing.Color.White
        Me.ImageButton7.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton7.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton7.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton7.Location = New System.Drawing.Point(0, 300)
        Me.ImageButton7.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton7.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton7.Name = "ImageButton7"
        Me.ImageButton7.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton7.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton7.TabIndex = 75
        Me.ImageButton7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton7.UseCompatibleTextRendering = True
        Me.ImageButton7.UseVisualStyleBackColor = False
        '
        'ImageButton6
        '
        Me.ImageButton6.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton6.BackColor = System.Drawing.Color.White
        Me.ImageButton6.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton6.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton6.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton6.Location = New System.Drawing.Point(0, 250)
        Me.ImageButton6.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton6.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton6.Name = "ImageButton6"
        Me.ImageButton6.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton6.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton6.TabIndex = 74
        Me.ImageButton6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton6.UseCompatibleTextRendering = True
        Me.ImageButton6.UseVisualStyleBackColor = False
        '
        'ImageButton5
        '
        Me.ImageButton5.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton5.BackColor = System.Drawing.Color.White
        Me.ImageButton5.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton5.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton5.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton5.Location = New System.Drawing.Point(0, 200)
        Me.ImageButton5.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton5.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton5.Name = "ImageButton5"
        Me.ImageButton5.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton5.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton5.TabIndex = 73
        Me.ImageButton5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton5.UseCompatibleTextRendering = True
        Me.ImageButton5.UseVisualStyleBackColor = False
        '
        'ImageButton4
        '
        Me.ImageButton4.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton4.BackColor = System.Drawing.Color.White
        Me.ImageButton4.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton4.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton4.Location = New System.Drawing.Point(0, 150)
        Me.ImageButton4.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton4.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton4.Name = "ImageButton4"
        Me.ImageButton4.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton4.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton4.TabIndex = 72
        Me.ImageButton4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton4.UseCompatibleTextRendering = True
        Me.ImageButton4.UseVisualStyleBackColor = False
        '
        'ImageButton3
        '
        Me.ImageButton3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton3.BackColor = System.Drawing.Color.White
        Me.ImageButton3.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton3.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton3.Location = New System.Drawing.Point(0, 100)
        Me.ImageButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton3.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton3.Name = "ImageButton3"
        Me.ImageButton3.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton3.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton3.TabIndex = 71
        Me.ImageButton3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton3.UseCompatibleTextRendering = True
        Me.ImageButton3.UseVisualStyleBackColor = False
        '
        'ImageButton2
        '
        Me.ImageButton2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton2.BackColor = System.Drawing.Color.White
        Me.ImageButton2.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton2.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton2.Location = New System.Drawing.Point(0, 50)
        Me.ImageButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton2.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton2.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton2.TabIndex = 70
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton2.UseCompatibleTextRendering = True
        Me.ImageButton2.UseVisualStyleBackColor = False
        '
        'ImageButton1
        '
        Me.ImageButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ImageButton1.BackColor = System.Drawing.Color.White
        Me.ImageButton1.FlatAppearance.BorderColor = System.Drawing.Color.DarkOrange
        Me.ImageButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkOrange
        Me.ImageButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImageButton1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImageButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton1.Location = New System.Drawing.Point(0, 0)
        Me.ImageButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.ImageButton1.MyColor = System.Drawing.Color.DarkOrange
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.Padding = New System.Windows.Forms.Padding(26, 0, 0, 0)
        Me.ImageButton1.Size = New System.Drawing.Size(140, 44)
        Me.ImageButton1.TabIndex = 69
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ImageButton1.UseCompatibleTextRendering = True
        Me.ImageButton1.UseVisualStyleBackColor = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImageButton8_Aggiorna, Me.ImageButton9_Salva})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(944, 25)
        Me.ToolStrip1.TabIndex = 51
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ImageButton8_Aggiorna
        '
        Me.ImageButton8_Aggiorna.Image = CType(resources.GetObject("ImageButton8_Aggiorna.Image"), System.Drawing.Image)
        Me.ImageButton8_Aggiorna.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton8_Aggiorna.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImageButton8_Aggiorna.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImageButton8_Aggiorna.Name = "ImageButton8_Aggiorna"
        Me.ImageButton8_Aggiorna.Padding = New System.Windows.Forms.Padding(0, 0, 6, 0)
        Me.ImageButton8_Aggiorna.Size = New System.Drawing.Size(123, 22)
        Me.ImageButton8_Aggiorna.Text = "ToolStripButton2"
        '
        'ImageButton9_Salva
        '
        Me.ImageButton9_Salva.Image = CType(resources.GetObject("ImageButton9_Salva.Image"), System.Drawing.Image)
        Me.ImageButton9_Salva.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ImageButton9_Salva.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ImageButton9_Salva.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImageButton9_Salva.Name = "ImageButton9_Salva"
        Me.ImageButton9_Salva.Size = New System.Drawing.Size(117, 22)
        Me.ImageButton9_Salva.Text = "ToolStripButton1"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 605)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(944, 22)
        Me.StatusStrip1.TabIndex = 50
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources._error
        Me.ToolStripStatusLabel1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(32, 32)
        Me.ToolStripStatusLabel1.Visible = False
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000.0R
        Me.Timer2.SynchronizingObject = Me
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1500.0R
        Me.Timer3.SynchronizingObject = Me
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = My.Resources.Resources.sfondo_evdenia_smsb221t
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(944, 651)
        Me.Controls.Add(Me.PanelPrincipale)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.PannelloProgressbar.ResumeLayout(False)
        Me.PanelPrincipale.ResumeLayout(False)
        Me.PanelPrincipale.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.AdvancedPanel1.ResumeLayout(False)
        Me.PannelloPulsanti.ResumeLayout(False)
        Me.PannelloPulsanti.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Timer2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
