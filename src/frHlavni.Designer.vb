<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frHlavni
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frHlavni))
        Me.tlTlacitko = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ssInfo = New System.Windows.Forms.StatusStrip()
        Me.slInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbCheckBox = New System.Windows.Forms.CheckBox()
        Me.rbPrvni = New System.Windows.Forms.RadioButton()
        Me.rbDruhy = New System.Windows.Forms.RadioButton()
        Me.rbTreti = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbCombo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.sbScrollBar = New System.Windows.Forms.HScrollBar()
        Me.pbProgress = New System.Windows.Forms.ProgressBar()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.udCitac = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tcZalozky = New System.Windows.Forms.TabControl()
        Me.tpZalozka1 = New System.Windows.Forms.TabPage()
        Me.lbSeznam = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tpZalozka2 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.mcKalendar = New System.Windows.Forms.MonthCalendar()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.niOznameni = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SouborToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NovýToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OtevřítToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UložitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SložkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.KonecToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarvaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KonecToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.sfUlozit = New System.Windows.Forms.SaveFileDialog()
        Me.cdBarvy = New System.Windows.Forms.ColorDialog()
        Me.lbBarva = New System.Windows.Forms.Label()
        Me.udZnacky = New System.Windows.Forms.DomainUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.fbSlozka = New System.Windows.Forms.FolderBrowserDialog()
        Me.ssInfo.SuspendLayout()
        CType(Me.udCitac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcZalozky.SuspendLayout()
        Me.tpZalozka1.SuspendLayout()
        Me.tpZalozka2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlTlacitko
        '
        Me.tlTlacitko.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tlTlacitko.Location = New System.Drawing.Point(359, 45)
        Me.tlTlacitko.Name = "tlTlacitko"
        Me.tlTlacitko.Size = New System.Drawing.Size(150, 50)
        Me.tlTlacitko.TabIndex = 1
        Me.tlTlacitko.Text = "Stiskněte"
        Me.tlTlacitko.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(159, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Toto je tlačítko - Button :"
        '
        'ssInfo
        '
        Me.ssInfo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.slInfo})
        Me.ssInfo.Location = New System.Drawing.Point(0, 791)
        Me.ssInfo.Name = "ssInfo"
        Me.ssInfo.Size = New System.Drawing.Size(692, 32)
        Me.ssInfo.TabIndex = 22
        Me.ssInfo.Text = "StatusStrip1"
        '
        'slInfo
        '
        Me.slInfo.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.slInfo.Name = "slInfo"
        Me.slInfo.Size = New System.Drawing.Size(677, 27)
        Me.slInfo.Spring = True
        Me.slInfo.Text = "Stavový řádek"
        Me.slInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(290, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Toto je zaškrtávací políčko - Check Box :"
        '
        'cbCheckBox
        '
        Me.cbCheckBox.AutoSize = True
        Me.cbCheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbCheckBox.Location = New System.Drawing.Point(359, 124)
        Me.cbCheckBox.Name = "cbCheckBox"
        Me.cbCheckBox.Size = New System.Drawing.Size(109, 24)
        Me.cbCheckBox.TabIndex = 3
        Me.cbCheckBox.Text = "Zaškrněte"
        Me.cbCheckBox.UseVisualStyleBackColor = True
        '
        'rbPrvni
        '
        Me.rbPrvni.AutoSize = True
        Me.rbPrvni.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rbPrvni.Location = New System.Drawing.Point(359, 183)
        Me.rbPrvni.Name = "rbPrvni"
        Me.rbPrvni.Size = New System.Drawing.Size(119, 24)
        Me.rbPrvni.TabIndex = 5
        Me.rbPrvni.TabStop = True
        Me.rbPrvni.Text = "1 - Výborně"
        Me.rbPrvni.UseVisualStyleBackColor = True
        '
        'rbDruhy
        '
        Me.rbDruhy.AutoSize = True
        Me.rbDruhy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rbDruhy.Location = New System.Drawing.Point(359, 213)
        Me.rbDruhy.Name = "rbDruhy"
        Me.rbDruhy.Size = New System.Drawing.Size(148, 24)
        Me.rbDruhy.TabIndex = 6
        Me.rbDruhy.TabStop = True
        Me.rbDruhy.Text = "2 - Velmi dobře"
        Me.rbDruhy.UseVisualStyleBackColor = True
        '
        'rbTreti
        '
        Me.rbTreti.AutoSize = True
        Me.rbTreti.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rbTreti.Location = New System.Drawing.Point(359, 243)
        Me.rbTreti.Name = "rbTreti"
        Me.rbTreti.Size = New System.Drawing.Size(102, 24)
        Me.rbTreti.TabIndex = 7
        Me.rbTreti.TabStop = True
        Me.rbTreti.Text = "3 - Dobře"
        Me.rbTreti.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 217)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(318, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Toto jsou ""rádiová tlačítka"" - Radio Buttons :"
        '
        'cbCombo
        '
        Me.cbCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCombo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cbCombo.FormattingEnabled = True
        Me.cbCombo.Items.AddRange(New Object() {"Zelená", "Červená", "Modrá"})
        Me.cbCombo.Location = New System.Drawing.Point(359, 313)
        Me.cbCombo.Name = "cbCombo"
        Me.cbCombo.Size = New System.Drawing.Size(250, 28)
        Me.cbCombo.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(60, 316)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(279, 20)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Toto je rozvíjecí seznam - Combo Box :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(127, 362)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Toto je posuvník - Scroll Bar :"
        '
        'sbScrollBar
        '
        Me.sbScrollBar.LargeChange = 20
        Me.sbScrollBar.Location = New System.Drawing.Point(359, 358)
        Me.sbScrollBar.Name = "sbScrollBar"
        Me.sbScrollBar.Size = New System.Drawing.Size(250, 28)
        Me.sbScrollBar.SmallChange = 5
        Me.sbScrollBar.TabIndex = 11
        Me.sbScrollBar.TabStop = True
        '
        'pbProgress
        '
        Me.pbProgress.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbProgress.Location = New System.Drawing.Point(374, 402)
        Me.pbProgress.Name = "pbProgress"
        Me.pbProgress.Size = New System.Drawing.Size(222, 28)
        Me.pbProgress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.pbProgress.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(178, 406)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Toto je Progress Bar :"
        '
        'udCitac
        '
        Me.udCitac.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.udCitac.Location = New System.Drawing.Point(359, 453)
        Me.udCitac.Name = "udCitac"
        Me.udCitac.Size = New System.Drawing.Size(250, 29)
        Me.udCitac.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(44, 458)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(295, 20)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Toto je číselný čítač - Numeric Up-Down :"
        '
        'tcZalozky
        '
        Me.tcZalozky.Controls.Add(Me.tpZalozka1)
        Me.tcZalozky.Controls.Add(Me.tpZalozka2)
        Me.tcZalozky.Location = New System.Drawing.Point(359, 517)
        Me.tcZalozky.Name = "tcZalozky"
        Me.tcZalozky.SelectedIndex = 0
        Me.tcZalozky.Size = New System.Drawing.Size(250, 260)
        Me.tcZalozky.TabIndex = 17
        '
        'tpZalozka1
        '
        Me.tpZalozka1.Controls.Add(Me.lbSeznam)
        Me.tpZalozka1.Controls.Add(Me.Label9)
        Me.tpZalozka1.Location = New System.Drawing.Point(4, 22)
        Me.tpZalozka1.Name = "tpZalozka1"
        Me.tpZalozka1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpZalozka1.Size = New System.Drawing.Size(242, 234)
        Me.tpZalozka1.TabIndex = 0
        Me.tpZalozka1.Text = "Seznam"
        Me.tpZalozka1.UseVisualStyleBackColor = True
        '
        'lbSeznam
        '
        Me.lbSeznam.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbSeznam.FormattingEnabled = True
        Me.lbSeznam.ItemHeight = 20
        Me.lbSeznam.Items.AddRange(New Object() {"Zelenina", "Ovoce", "Maso", "Sýry", "Pečivo"})
        Me.lbSeznam.Location = New System.Drawing.Point(26, 44)
        Me.lbSeznam.Name = "lbSeznam"
        Me.lbSeznam.Size = New System.Drawing.Size(190, 164)
        Me.lbSeznam.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(24, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(194, 20)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Toto je seznam - List Box :"
        '
        'tpZalozka2
        '
        Me.tpZalozka2.Controls.Add(Me.Label8)
        Me.tpZalozka2.Controls.Add(Me.mcKalendar)
        Me.tpZalozka2.Location = New System.Drawing.Point(4, 22)
        Me.tpZalozka2.Name = "tpZalozka2"
        Me.tpZalozka2.Padding = New System.Windows.Forms.Padding(3)
        Me.tpZalozka2.Size = New System.Drawing.Size(242, 234)
        Me.tpZalozka2.TabIndex = 1
        Me.tpZalozka2.Text = "Kalendář"
        Me.tpZalozka2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(207, 20)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Toto je kalendář - Calendar :"
        '
        'mcKalendar
        '
        Me.mcKalendar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.mcKalendar.Location = New System.Drawing.Point(39, 36)
        Me.mcKalendar.Name = "mcKalendar"
        Me.mcKalendar.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(183, 517)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(156, 60)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Toto je několik" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stránek - Pages - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "se záložkami - Tabs :"
        '
        'niOznameni
        '
        Me.niOznameni.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.niOznameni.BalloonTipText = "U3V Tip Text"
        Me.niOznameni.BalloonTipTitle = "U3V Titulek"
        Me.niOznameni.Icon = CType(resources.GetObject("niOznameni.Icon"), System.Drawing.Icon)
        Me.niOznameni.Text = "Vyzkoušení ovládacích prvků" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "posluchači 1. semestru U3V"
        Me.niOznameni.Visible = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AllowItemReorder = True
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Menu
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SouborToolStripMenuItem, Me.BarvaToolStripMenuItem, Me.KonecToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.ShowItemToolTips = True
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 27)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SouborToolStripMenuItem
        '
        Me.SouborToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NovýToolStripMenuItem, Me.OtevřítToolStripMenuItem, Me.UložitToolStripMenuItem, Me.ToolStripSeparator1, Me.SložkaToolStripMenuItem, Me.ToolStripSeparator2, Me.KonecToolStripMenuItem})
        Me.SouborToolStripMenuItem.Name = "SouborToolStripMenuItem"
        Me.SouborToolStripMenuItem.Size = New System.Drawing.Size(78, 23)
        Me.SouborToolStripMenuItem.Text = "&Soubor"
        Me.SouborToolStripMenuItem.ToolTipText = "Umožní pracovat na úrovni datových souborů"
        '
        'NovýToolStripMenuItem
        '
        Me.NovýToolStripMenuItem.Name = "NovýToolStripMenuItem"
        Me.NovýToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.NovýToolStripMenuItem.Text = "&Nový"
        Me.NovýToolStripMenuItem.ToolTipText = "Vytvoří se nový datový soubor"
        '
        'OtevřítToolStripMenuItem
        '
        Me.OtevřítToolStripMenuItem.Name = "OtevřítToolStripMenuItem"
        Me.OtevřítToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.OtevřítToolStripMenuItem.Text = "&Otevřít"
        Me.OtevřítToolStripMenuItem.ToolTipText = "Otevře se existující datový soubor"
        '
        'UložitToolStripMenuItem
        '
        Me.UložitToolStripMenuItem.Name = "UložitToolStripMenuItem"
        Me.UložitToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.UložitToolStripMenuItem.Text = "&Uložit"
        Me.UložitToolStripMenuItem.ToolTipText = "Uloží se data do zvoleného souboru"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(132, 6)
        '
        'SložkaToolStripMenuItem
        '
        Me.SložkaToolStripMenuItem.Name = "SložkaToolStripMenuItem"
        Me.SložkaToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.SložkaToolStripMenuItem.Text = "Složka"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(132, 6)
        '
        'KonecToolStripMenuItem
        '
        Me.KonecToolStripMenuItem.Name = "KonecToolStripMenuItem"
        Me.KonecToolStripMenuItem.Size = New System.Drawing.Size(135, 24)
        Me.KonecToolStripMenuItem.Text = "&Konec"
        Me.KonecToolStripMenuItem.ToolTipText = "Ukončí se program"
        '
        'BarvaToolStripMenuItem
        '
        Me.BarvaToolStripMenuItem.Name = "BarvaToolStripMenuItem"
        Me.BarvaToolStripMenuItem.Size = New System.Drawing.Size(68, 23)
        Me.BarvaToolStripMenuItem.Text = "&Barva"
        '
        'KonecToolStripMenuItem1
        '
        Me.KonecToolStripMenuItem1.Name = "KonecToolStripMenuItem1"
        Me.KonecToolStripMenuItem1.Size = New System.Drawing.Size(70, 23)
        Me.KonecToolStripMenuItem1.Text = "&Konec"
        Me.KonecToolStripMenuItem1.ToolTipText = "Ukončí se program"
        '
        'cdBarvy
        '
        Me.cdBarvy.AnyColor = True
        Me.cdBarvy.FullOpen = True
        Me.cdBarvy.ShowHelp = True
        '
        'lbBarva
        '
        Me.lbBarva.Location = New System.Drawing.Point(96, 27)
        Me.lbBarva.Name = "lbBarva"
        Me.lbBarva.Size = New System.Drawing.Size(49, 16)
        Me.lbBarva.TabIndex = 24
        '
        'udZnacky
        '
        Me.udZnacky.BackColor = System.Drawing.Color.White
        Me.udZnacky.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.udZnacky.Items.Add("Bavorské motorářské závody")
        Me.udZnacky.Items.Add("Lidový vůz")
        Me.udZnacky.Items.Add("Škoda")
        Me.udZnacky.Location = New System.Drawing.Point(35, 686)
        Me.udZnacky.Name = "udZnacky"
        Me.udZnacky.ReadOnly = True
        Me.udZnacky.Size = New System.Drawing.Size(282, 26)
        Me.udZnacky.Sorted = True
        Me.udZnacky.TabIndex = 25
        Me.udZnacky.Text = "Vyberte značku"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(31, 663)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(294, 20)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "Toto je textový čítač - Domain Up-Down :"
        '
        'fbSlozka
        '
        Me.fbSlozka.ShowNewFolderButton = False
        '
        'frHlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 823)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.udZnacky)
        Me.Controls.Add(Me.lbBarva)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tcZalozky)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.udCitac)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pbProgress)
        Me.Controls.Add(Me.sbScrollBar)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cbCombo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.rbTreti)
        Me.Controls.Add(Me.rbDruhy)
        Me.Controls.Add(Me.rbPrvni)
        Me.Controls.Add(Me.cbCheckBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ssInfo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tlTlacitko)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frHlavni"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ovládací prvky"
        Me.ssInfo.ResumeLayout(False)
        Me.ssInfo.PerformLayout()
        CType(Me.udCitac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcZalozky.ResumeLayout(False)
        Me.tpZalozka1.ResumeLayout(False)
        Me.tpZalozka1.PerformLayout()
        Me.tpZalozka2.ResumeLayout(False)
        Me.tpZalozka2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tlTlacitko As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ssInfo As StatusStrip
    Friend WithEvents slInfo As ToolStripStatusLabel
    Friend WithEvents Label2 As Label
    Friend WithEvents cbCheckBox As CheckBox
    Friend WithEvents rbPrvni As RadioButton
    Friend WithEvents rbDruhy As RadioButton
    Friend WithEvents rbTreti As RadioButton
    Friend WithEvents Label3 As Label
    Friend WithEvents cbCombo As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents sbScrollBar As HScrollBar
    Friend WithEvents pbProgress As ProgressBar
    Friend WithEvents Label6 As Label
    Friend WithEvents udCitac As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents tcZalozky As TabControl
    Friend WithEvents tpZalozka1 As TabPage
    Friend WithEvents tpZalozka2 As TabPage
    Friend WithEvents lbSeznam As ListBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents mcKalendar As MonthCalendar
    Friend WithEvents Label10 As Label
    Friend WithEvents niOznameni As NotifyIcon
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents SouborToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NovýToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OtevřítToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents KonecToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KonecToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents UložitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents sfUlozit As SaveFileDialog
    Friend WithEvents BarvaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cdBarvy As ColorDialog
    Friend WithEvents lbBarva As Label
    Friend WithEvents udZnacky As DomainUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents SložkaToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents fbSlozka As FolderBrowserDialog
End Class
