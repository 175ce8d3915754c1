Partial Class Home
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    'Poznámka: následující procedura je vyžadována Návrhářem formulářů systému Windows
    'Můžete to upravit pomocí Návrháře formulářů systému Windows. 
    'Neupravujte to pomocí editoru kódu.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ButtonSpecHeaderGroup51 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ButtonSpecHeaderGroup4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.gp001 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.KryptonHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.ButtonSpecHeaderGroup5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ButtonSpecHeaderGroup6 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tempDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.lblSvaDny = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblSvNázev = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblSvTyp = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown2 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.lbSvátky = New ComponentFactory.Krypton.Toolkit.KryptonListBox()
        Me.KryptonButton3 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.HbtnUložit = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ButtonSpecHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.numPerMon = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.numPerDen = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblEditLast = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditNázev = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbEditPlán = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.tbEditPopis = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.tbEditStav = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.tbEditPriorita = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tbeditvytvořeno = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.bgSlot5 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup()
        Me.hbtnSlot5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ButtonSpecHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.ButtonSpecHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup()
        Me.tempOdložení = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.templistbox1 = New System.Windows.Forms.ListBox()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblPeriod = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tempdatecontrol = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblStav = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbOdložitO = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPriorita = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPlánováno = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNumericUpDown1 = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.lblVytvořeno = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPopis = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbOdložitPerioda = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.lblUpomínka = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroup1 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonGroup2 = New ComponentFactory.Krypton.Toolkit.KryptonGroup()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton4 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonManager1 = New ComponentFactory.Krypton.Toolkit.KryptonManager(Me.components)
        Me.KryptonPalette1 = New ComponentFactory.Krypton.Toolkit.KryptonPalette(Me.components)
        Me.KryptonContextMenuItems1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.bgwAktualizaceAktivac = New System.ComponentModel.BackgroundWorker()
        Me.niNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.timNeaktivováno = New System.Windows.Forms.Timer(Me.components)
        Me.TaskNahradit = New ComponentFactory.Krypton.Toolkit.KryptonTaskDialog()
        Me.KryptonTaskDialogCommand1 = New ComponentFactory.Krypton.Toolkit.KryptonTaskDialogCommand()
        Me.KryptonTaskDialogCommand2 = New ComponentFactory.Krypton.Toolkit.KryptonTaskDialogCommand()
        Me.myGoldKontextMenu = New ComponentFactory.Krypton.Toolkit.KryptonContextMenu()
        Me.KryptonContextMenuHeading2 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuHeading()
        Me.KryptonContextMenuItems4 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.cmiRozšířeníNaPlochu = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiZvýrazněníUpomínek = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiSvátky = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonContextMenuSeparator1 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuSeparator()
        Me.KryptonContextMenuItems5 = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItems()
        Me.cmiMožnostiOkna = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiAktualizace = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiAktivace = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiOProgramu = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.cmiZavřítProgram = New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItem()
        Me.KryptonTaskDialog1 = New ComponentFactory.Krypton.Toolkit.KryptonTaskDialog()
        Me.timLoadSvátky = New System.Windows.Forms.Timer(Me.components)
        Me.myGoldMenuButton = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HbtnNeaktivováno = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HbtnAktivace = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HbtnAktualizace = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.HbtnAktualNelze = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        Me.ButtonSpecAny2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup1.Panel.SuspendLayout()
        Me.KryptonHeaderGroup1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup3.Panel.SuspendLayout()
        Me.KryptonHeaderGroup3.SuspendLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonHeaderGroup2.Panel.SuspendLayout()
        Me.KryptonHeaderGroup2.SuspendLayout()
        CType(Me.tbEditStav, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbEditPriorita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgSlot5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot5.Panel.SuspendLayout()
        Me.bgSlot5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup1.Panel.SuspendLayout()
        Me.KryptonGroup1.SuspendLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroup2.Panel.SuspendLayout()
        Me.KryptonGroup2.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup2)
        Me.KryptonPanel1.Controls.Add(Me.bgSlot5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonGroup1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonHeaderGroup1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(884, 512)
        Me.KryptonPanel1.TabIndex = 1
        '
        'KryptonHeaderGroup1
        '
        Me.KryptonHeaderGroup1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ButtonSpecHeaderGroup51, Me.ButtonSpecHeaderGroup4})
        Me.KryptonHeaderGroup1.Dock = System.Windows.Forms.DockStyle.Left
        Me.KryptonHeaderGroup1.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeaderGroup1.Name = "KryptonHeaderGroup1"
        '
        'KryptonHeaderGroup1.Panel
        '
        Me.KryptonHeaderGroup1.Panel.Controls.Add(Me.FlowLayoutPanel2)
        Me.KryptonHeaderGroup1.Size = New System.Drawing.Size(412, 512)
        Me.KryptonHeaderGroup1.StateCommon.HeaderPrimary.Border.DrawBorders = CType((((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonHeaderGroup1.TabIndex = 0
        Me.KryptonHeaderGroup1.ValuesPrimary.Heading = "Aktivní upomínky"
        Me.KryptonHeaderGroup1.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup1.ValuesSecondary.Heading = "Počet aktivních upomínek:"
        '
        'ButtonSpecHeaderGroup51
        '
        Me.ButtonSpecHeaderGroup51.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.Container
        Me.ButtonSpecHeaderGroup51.Image = CType(resources.GetObject("ButtonSpecHeaderGroup51.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup51.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.Next
        Me.ButtonSpecHeaderGroup51.UniqueName = "FD2B460E7D514D1E619C5895F1640CFE"
        '
        'ButtonSpecHeaderGroup4
        '
        Me.ButtonSpecHeaderGroup4.Text = "Načíst znovu"
        Me.ButtonSpecHeaderGroup4.UniqueName = "7E3991FDC001400CA78EEE2FB6A390C4"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.AutoScroll = True
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel2.Controls.Add(Me.gp001)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel1)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel2)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel3)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel4)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel5)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel6)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel7)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel8)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel9)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel10)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel11)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel12)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel13)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel14)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel15)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel16)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel17)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel18)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel19)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel20)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel21)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel22)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel23)
        Me.FlowLayoutPanel2.Controls.Add(Me.Panel24)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(410, 458)
        Me.FlowLayoutPanel2.TabIndex = 13
        '
        'gp001
        '
        Me.gp001.BackColor = System.Drawing.Color.WhiteSmoke
        Me.gp001.BackgroundImage = CType(resources.GetObject("gp001.BackgroundImage"), System.Drawing.Image)
        Me.gp001.Location = New System.Drawing.Point(5, 5)
        Me.gp001.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.gp001.Name = "gp001"
        Me.gp001.Size = New System.Drawing.Size(382, 32)
        Me.gp001.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Location = New System.Drawing.Point(5, 43)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(382, 32)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Location = New System.Drawing.Point(5, 81)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(382, 32)
        Me.Panel2.TabIndex = 2
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Location = New System.Drawing.Point(5, 119)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(382, 32)
        Me.Panel3.TabIndex = 3
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Location = New System.Drawing.Point(5, 157)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(382, 32)
        Me.Panel4.TabIndex = 4
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.Location = New System.Drawing.Point(5, 195)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(382, 32)
        Me.Panel5.TabIndex = 5
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Location = New System.Drawing.Point(5, 233)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(382, 32)
        Me.Panel6.TabIndex = 6
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.Location = New System.Drawing.Point(5, 271)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(382, 32)
        Me.Panel7.TabIndex = 7
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Location = New System.Drawing.Point(5, 309)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(382, 32)
        Me.Panel8.TabIndex = 8
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel9.BackgroundImage = CType(resources.GetObject("Panel9.BackgroundImage"), System.Drawing.Image)
        Me.Panel9.Location = New System.Drawing.Point(5, 347)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(382, 32)
        Me.Panel9.TabIndex = 9
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel10.BackgroundImage = CType(resources.GetObject("Panel10.BackgroundImage"), System.Drawing.Image)
        Me.Panel10.Location = New System.Drawing.Point(5, 385)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(382, 32)
        Me.Panel10.TabIndex = 10
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel11.BackgroundImage = CType(resources.GetObject("Panel11.BackgroundImage"), System.Drawing.Image)
        Me.Panel11.Location = New System.Drawing.Point(5, 423)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(382, 32)
        Me.Panel11.TabIndex = 11
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel12.BackgroundImage = CType(resources.GetObject("Panel12.BackgroundImage"), System.Drawing.Image)
        Me.Panel12.Location = New System.Drawing.Point(5, 461)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(382, 32)
        Me.Panel12.TabIndex = 12
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel13.BackgroundImage = CType(resources.GetObject("Panel13.BackgroundImage"), System.Drawing.Image)
        Me.Panel13.Location = New System.Drawing.Point(5, 499)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(382, 32)
        Me.Panel13.TabIndex = 13
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel14.BackgroundImage = CType(resources.GetObject("Panel14.BackgroundImage"), System.Drawing.Image)
        Me.Panel14.Location = New System.Drawing.Point(5, 537)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(382, 32)
        Me.Panel14.TabIndex = 14
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel15.BackgroundImage = CType(resources.GetObject("Panel15.BackgroundImage"), System.Drawing.Image)
        Me.Panel15.Location = New System.Drawing.Point(5, 575)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(382, 32)
        Me.Panel15.TabIndex = 15
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel16.BackgroundImage = CType(resources.GetObject("Panel16.BackgroundImage"), System.Drawing.Image)
        Me.Panel16.Location = New System.Drawing.Point(5, 613)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(382, 32)
        Me.Panel16.TabIndex = 16
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel17.BackgroundImage = CType(resources.GetObject("Panel17.BackgroundImage"), System.Drawing.Image)
        Me.Panel17.Location = New System.Drawing.Point(5, 651)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(382, 32)
        Me.Panel17.TabIndex = 17
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel18.BackgroundImage = CType(resources.GetObject("Panel18.BackgroundImage"), System.Drawing.Image)
        Me.Panel18.Location = New System.Drawing.Point(5, 689)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(382, 32)
        Me.Panel18.TabIndex = 18
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel19.BackgroundImage = CType(resources.GetObject("Panel19.BackgroundImage"), System.Drawing.Image)
        Me.Panel19.Location = New System.Drawing.Point(5, 727)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(382, 32)
        Me.Panel19.TabIndex = 19
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel20.BackgroundImage = CType(resources.GetObject("Panel20.BackgroundImage"), System.Drawing.Image)
        Me.Panel20.Location = New System.Drawing.Point(5, 765)
        Me.Panel20.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(382, 32)
        Me.Panel20.TabIndex = 20
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel21.BackgroundImage = CType(resources.GetObject("Panel21.BackgroundImage"), System.Drawing.Image)
        Me.Panel21.Location = New System.Drawing.Point(5, 803)
        Me.Panel21.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(382, 32)
        Me.Panel21.TabIndex = 21
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel22.BackgroundImage = CType(resources.GetObject("Panel22.BackgroundImage"), System.Drawing.Image)
        Me.Panel22.Location = New System.Drawing.Point(5, 841)
        Me.Panel22.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(382, 32)
        Me.Panel22.TabIndex = 22
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel23.BackgroundImage = CType(resources.GetObject("Panel23.BackgroundImage"), System.Drawing.Image)
        Me.Panel23.Location = New System.Drawing.Point(5, 879)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(5, 5, 0, 1)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(382, 32)
        Me.Panel23.TabIndex = 23
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel24.BackgroundImage = CType(resources.GetObject("Panel24.BackgroundImage"), System.Drawing.Image)
        Me.Panel24.Location = New System.Drawing.Point(5, 917)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(382, 32)
        Me.Panel24.TabIndex = 24
        '
        'KryptonHeaderGroup3
        '
        Me.KryptonHeaderGroup3.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ButtonSpecHeaderGroup5, Me.ButtonSpecHeaderGroup6})
        Me.KryptonHeaderGroup3.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup3.Location = New System.Drawing.Point(417, 404)
        Me.KryptonHeaderGroup3.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.KryptonHeaderGroup3.Name = "KryptonHeaderGroup3"
        '
        'KryptonHeaderGroup3.Panel
        '
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.tempDate)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.lblSvaDny)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.lblSvNázev)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.lblSvTyp)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonNumericUpDown2)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.lbSvátky)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonButton3)
        Me.KryptonHeaderGroup3.Panel.Controls.Add(Me.KryptonButton2)
        Me.KryptonHeaderGroup3.Size = New System.Drawing.Size(467, 106)
        Me.KryptonHeaderGroup3.TabIndex = 3
        Me.KryptonHeaderGroup3.ValuesPrimary.Heading = "Svátky a narozeniny"
        Me.KryptonHeaderGroup3.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup3.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup3.ValuesSecondary.Heading = "Zde se dozvíte příští svátek nebo narozeniny"
        '
        'ButtonSpecHeaderGroup5
        '
        Me.ButtonSpecHeaderGroup5.Text = "Nastavení"
        Me.ButtonSpecHeaderGroup5.UniqueName = "E194A2AE926146923CBF406E73CD0A1A"
        '
        'ButtonSpecHeaderGroup6
        '
        Me.ButtonSpecHeaderGroup6.Image = CType(resources.GetObject("ButtonSpecHeaderGroup6.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup6.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.FormClose
        Me.ButtonSpecHeaderGroup6.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        Me.ButtonSpecHeaderGroup6.Visible = False
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(386, 4)
        Me.KryptonLabel11.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel11.TabIndex = 23
        Me.KryptonLabel11.Values.Text = "Zbývá dnů"
        '
        'tempDate
        '
        Me.tempDate.CalendarTodayDate = New Date(CType(0, Long))
        Me.tempDate.CalendarTodayText = "Dnes:"
        Me.tempDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tempDate.Location = New System.Drawing.Point(252, 10)
        Me.tempDate.Name = "tempDate"
        Me.tempDate.Size = New System.Drawing.Size(23, 21)
        Me.tempDate.TabIndex = 22
        Me.tempDate.Visible = False
        '
        'lblSvaDny
        '
        Me.lblSvaDny.AutoSize = False
        Me.lblSvaDny.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lblSvaDny.Location = New System.Drawing.Point(386, 20)
        Me.lblSvaDny.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblSvaDny.Name = "lblSvaDny"
        Me.lblSvaDny.Size = New System.Drawing.Size(66, 31)
        Me.lblSvaDny.StateCommon.ShortText.TextH = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblSvaDny.StateCommon.ShortText.TextV = ComponentFactory.Krypton.Toolkit.PaletteRelativeAlign.Center
        Me.lblSvaDny.TabIndex = 18
        Me.lblSvaDny.Values.Text = "0"
        '
        'lblSvNázev
        '
        Me.lblSvNázev.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lblSvNázev.Location = New System.Drawing.Point(144, 13)
        Me.lblSvNázev.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblSvNázev.Name = "lblSvNázev"
        Me.lblSvNázev.Size = New System.Drawing.Size(71, 29)
        Me.lblSvNázev.TabIndex = 13
        Me.lblSvNázev.Values.Text = "Název:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel12.Location = New System.Drawing.Point(92, 25)
        Me.KryptonLabel12.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel12.TabIndex = 14
        Me.KryptonLabel12.Values.Text = "12.12."
        '
        'lblSvTyp
        '
        Me.lblSvTyp.Location = New System.Drawing.Point(92, 9)
        Me.lblSvTyp.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblSvTyp.Name = "lblSvTyp"
        Me.lblSvTyp.Size = New System.Drawing.Size(46, 20)
        Me.lblSvTyp.TabIndex = 17
        Me.lblSvTyp.Values.Text = "Svátek"
        '
        'KryptonNumericUpDown2
        '
        Me.KryptonNumericUpDown2.Location = New System.Drawing.Point(252, 25)
        Me.KryptonNumericUpDown2.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.KryptonNumericUpDown2.Name = "KryptonNumericUpDown2"
        Me.KryptonNumericUpDown2.Size = New System.Drawing.Size(103, 22)
        Me.KryptonNumericUpDown2.TabIndex = 16
        Me.KryptonNumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.KryptonNumericUpDown2.Visible = False
        '
        'lbSvátky
        '
        Me.lbSvátky.Location = New System.Drawing.Point(241, 6)
        Me.lbSvátky.Name = "lbSvátky"
        Me.lbSvátky.Size = New System.Drawing.Size(34, 43)
        Me.lbSvátky.Sorted = True
        Me.lbSvátky.TabIndex = 15
        Me.lbSvátky.Visible = False
        '
        'KryptonButton3
        '
        Me.KryptonButton3.Location = New System.Drawing.Point(20, 12)
        Me.KryptonButton3.Name = "KryptonButton3"
        Me.KryptonButton3.Size = New System.Drawing.Size(30, 30)
        Me.KryptonButton3.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Left) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton3.TabIndex = 0
        Me.KryptonButton3.Values.Image = CType(resources.GetObject("KryptonButton3.Values.Image"), System.Drawing.Image)
        Me.KryptonButton3.Values.Text = ""
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(50, 12)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(30, 30)
        Me.KryptonButton2.StateCommon.Border.DrawBorders = CType(((ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Top Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Right) _
            Or ComponentFactory.Krypton.Toolkit.PaletteDrawBorders.Bottom), ComponentFactory.Krypton.Toolkit.PaletteDrawBorders)
        Me.KryptonButton2.TabIndex = 1
        Me.KryptonButton2.Values.Image = CType(resources.GetObject("KryptonButton2.Values.Image"), System.Drawing.Image)
        Me.KryptonButton2.Values.Text = ""
        '
        'KryptonHeaderGroup2
        '
        Me.KryptonHeaderGroup2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnUložit, Me.ButtonSpecHeaderGroup2})
        Me.KryptonHeaderGroup2.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.KryptonHeaderGroup2.Location = New System.Drawing.Point(417, 220)
        Me.KryptonHeaderGroup2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.KryptonHeaderGroup2.Name = "KryptonHeaderGroup2"
        '
        'KryptonHeaderGroup2.Panel
        '
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.numPerMon)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.numPerDen)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.lblEditLast)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbEditNázev)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbEditPlán)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbEditPopis)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbEditStav)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbEditPriorita)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel3)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.tbeditvytvořeno)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonHeaderGroup2.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonHeaderGroup2.Size = New System.Drawing.Size(467, 181)
        Me.KryptonHeaderGroup2.TabIndex = 2
        Me.KryptonHeaderGroup2.ValuesPrimary.Heading = "Editace upomínky"
        Me.KryptonHeaderGroup2.ValuesPrimary.Image = CType(resources.GetObject("KryptonHeaderGroup2.ValuesPrimary.Image"), System.Drawing.Image)
        Me.KryptonHeaderGroup2.ValuesSecondary.Heading = "Vytvoření nové nebo upravení existující upomínky"
        '
        'HbtnUložit
        '
        Me.HbtnUložit.Text = "Uložit"
        Me.HbtnUložit.UniqueName = "E194A2AE926146923CBF406E73CD0A1A"
        '
        'ButtonSpecHeaderGroup2
        '
        Me.ButtonSpecHeaderGroup2.Image = CType(resources.GetObject("ButtonSpecHeaderGroup2.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup2.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.FormClose
        Me.ButtonSpecHeaderGroup2.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        Me.ButtonSpecHeaderGroup2.Visible = False
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel13.Location = New System.Drawing.Point(267, 31)
        Me.KryptonLabel13.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(120, 20)
        Me.KryptonLabel13.TabIndex = 21
        Me.KryptonLabel13.Values.Text = "max. délka 35 znaků"
        '
        'numPerMon
        '
        Me.numPerMon.Location = New System.Drawing.Point(174, 99)
        Me.numPerMon.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.numPerMon.Name = "numPerMon"
        Me.numPerMon.Size = New System.Drawing.Size(52, 22)
        Me.numPerMon.TabIndex = 6
        '
        'numPerDen
        '
        Me.numPerDen.Location = New System.Drawing.Point(70, 99)
        Me.numPerDen.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.numPerDen.Name = "numPerDen"
        Me.numPerDen.Size = New System.Drawing.Size(52, 22)
        Me.numPerDen.TabIndex = 5
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(16, 101)
        Me.KryptonLabel8.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(55, 20)
        Me.KryptonLabel8.TabIndex = 16
        Me.KryptonLabel8.Values.Text = "Perioda:"
        '
        'lblEditLast
        '
        Me.lblEditLast.Location = New System.Drawing.Point(308, -10)
        Me.lblEditLast.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblEditLast.Name = "lblEditLast"
        Me.lblEditLast.Size = New System.Drawing.Size(43, 20)
        Me.lblEditLast.TabIndex = 15
        Me.lblEditLast.Values.Text = "Saved"
        Me.lblEditLast.Visible = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(235, 54)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel4.TabIndex = 14
        Me.KryptonLabel4.Values.Text = "Vytvořeno:"
        '
        'tbEditNázev
        '
        Me.tbEditNázev.Location = New System.Drawing.Point(70, 8)
        Me.tbEditNázev.Name = "tbEditNázev"
        Me.tbEditNázev.Size = New System.Drawing.Size(317, 20)
        Me.tbEditNázev.TabIndex = 0
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(16, 8)
        Me.KryptonLabel6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel6.TabIndex = 12
        Me.KryptonLabel6.Values.Text = "Název:"
        '
        'tbEditPlán
        '
        Me.tbEditPlán.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbEditPlán.CalendarTodayText = "Dnes:"
        Me.tbEditPlán.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tbEditPlán.Location = New System.Drawing.Point(109, 54)
        Me.tbEditPlán.Name = "tbEditPlán"
        Me.tbEditPlán.Size = New System.Drawing.Size(117, 21)
        Me.tbEditPlán.TabIndex = 2
        '
        'tbEditPopis
        '
        Me.tbEditPopis.Location = New System.Drawing.Point(70, 31)
        Me.tbEditPopis.MaxLength = 35
        Me.tbEditPopis.Name = "tbEditPopis"
        Me.tbEditPopis.Size = New System.Drawing.Size(193, 20)
        Me.tbEditPopis.TabIndex = 1
        '
        'tbEditStav
        '
        Me.tbEditStav.DropDownWidth = 110
        Me.tbEditStav.Items.AddRange(New Object() {"Nezadáno", "Plánováno", "Čeká se", "Vyřizuje se", "Odloženo", "Zrušeno", "Propásnuto ", "Hotovo"})
        Me.tbEditStav.Location = New System.Drawing.Point(270, 76)
        Me.tbEditStav.Name = "tbEditStav"
        Me.tbEditStav.Size = New System.Drawing.Size(117, 21)
        Me.tbEditStav.TabIndex = 4
        Me.tbEditStav.Text = "Nezadáno"
        '
        'tbEditPriorita
        '
        Me.tbEditPriorita.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.tbEditPriorita.DropDownWidth = 117
        Me.tbEditPriorita.Items.AddRange(New Object() {"Nezadáno", "Žádná", "Nízká", "Normální", "Vysoká", "Nejvyšší"})
        Me.tbEditPriorita.Location = New System.Drawing.Point(109, 76)
        Me.tbEditPriorita.Name = "tbEditPriorita"
        Me.tbEditPriorita.Size = New System.Drawing.Size(117, 21)
        Me.tbEditPriorita.TabIndex = 3
        Me.tbEditPriorita.Text = "Nezadáno"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(235, 77)
        Me.KryptonLabel1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(36, 20)
        Me.KryptonLabel1.TabIndex = 7
        Me.KryptonLabel1.Values.Text = "Stav:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(16, 77)
        Me.KryptonLabel2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel2.TabIndex = 6
        Me.KryptonLabel2.Values.Text = "Priorita:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(16, 54)
        Me.KryptonLabel3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Plánováno na:"
        '
        'tbeditvytvořeno
        '
        Me.tbeditvytvořeno.Location = New System.Drawing.Point(310, 55)
        Me.tbeditvytvořeno.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.tbeditvytvořeno.Name = "tbeditvytvořeno"
        Me.tbeditvytvořeno.Size = New System.Drawing.Size(26, 20)
        Me.tbeditvytvořeno.TabIndex = 4
        Me.tbeditvytvořeno.Values.Text = "-?-"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(16, 31)
        Me.KryptonLabel5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(43, 20)
        Me.KryptonLabel5.TabIndex = 3
        Me.KryptonLabel5.Values.Text = "Popis:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(223, 103)
        Me.KryptonLabel10.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(48, 20)
        Me.KryptonLabel10.TabIndex = 20
        Me.KryptonLabel10.Values.Text = "měsíce"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(121, 103)
        Me.KryptonLabel9.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(31, 20)
        Me.KryptonLabel9.TabIndex = 18
        Me.KryptonLabel9.Values.Text = "dny"
        '
        'bgSlot5
        '
        Me.bgSlot5.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.hbtnSlot5, Me.ButtonSpecHeaderGroup1, Me.ButtonSpecHeaderGroup3})
        Me.bgSlot5.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot5.Location = New System.Drawing.Point(417, 0)
        Me.bgSlot5.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.bgSlot5.Name = "bgSlot5"
        '
        'bgSlot5.Panel
        '
        Me.bgSlot5.Panel.Controls.Add(Me.tempOdložení)
        Me.bgSlot5.Panel.Controls.Add(Me.templistbox1)
        Me.bgSlot5.Panel.Controls.Add(Me.KryptonButton1)
        Me.bgSlot5.Panel.Controls.Add(Me.KryptonHeader1)
        Me.bgSlot5.Panel.Controls.Add(Me.lblPeriod)
        Me.bgSlot5.Panel.Controls.Add(Me.tempdatecontrol)
        Me.bgSlot5.Panel.Controls.Add(Me.PictureBox1)
        Me.bgSlot5.Panel.Controls.Add(Me.lblStav)
        Me.bgSlot5.Panel.Controls.Add(Me.rbOdložitO)
        Me.bgSlot5.Panel.Controls.Add(Me.KryptonLabel7)
        Me.bgSlot5.Panel.Controls.Add(Me.lblPriorita)
        Me.bgSlot5.Panel.Controls.Add(Me.lblPlánováno)
        Me.bgSlot5.Panel.Controls.Add(Me.KryptonNumericUpDown1)
        Me.bgSlot5.Panel.Controls.Add(Me.lblVytvořeno)
        Me.bgSlot5.Panel.Controls.Add(Me.lblPopis)
        Me.bgSlot5.Panel.Controls.Add(Me.rbOdložitPerioda)
        Me.bgSlot5.Panel.Controls.Add(Me.lblUpomínka)
        Me.bgSlot5.Size = New System.Drawing.Size(467, 217)
        Me.bgSlot5.TabIndex = 1
        Me.bgSlot5.ValuesPrimary.Heading = "Podrobnosti o upomínce"
        Me.bgSlot5.ValuesPrimary.Image = CType(resources.GetObject("bgSlot5.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot5.ValuesSecondary.Heading = "Detailnější podrobnosti o vybrané upomínce"
        '
        'hbtnSlot5
        '
        Me.hbtnSlot5.Image = CType(resources.GetObject("hbtnSlot5.Image"), System.Drawing.Image)
        Me.hbtnSlot5.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.FormClose
        Me.hbtnSlot5.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        Me.hbtnSlot5.Visible = False
        '
        'ButtonSpecHeaderGroup1
        '
        Me.ButtonSpecHeaderGroup1.Text = "Upravit"
        Me.ButtonSpecHeaderGroup1.UniqueName = "E194A2AE926146923CBF406E73CD0A1A"
        '
        'ButtonSpecHeaderGroup3
        '
        Me.ButtonSpecHeaderGroup3.Text = "Smazat"
        Me.ButtonSpecHeaderGroup3.UniqueName = "F25988398EBE43EEDD9D12AC20273587"
        '
        'tempOdložení
        '
        Me.tempOdložení.Location = New System.Drawing.Point(246, 6)
        Me.tempOdložení.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.tempOdložení.Name = "tempOdložení"
        Me.tempOdložení.Size = New System.Drawing.Size(17, 20)
        Me.tempOdložení.TabIndex = 22
        Me.tempOdložení.Values.Text = "0"
        Me.tempOdložení.Visible = False
        '
        'templistbox1
        '
        Me.templistbox1.FormattingEnabled = True
        Me.templistbox1.Location = New System.Drawing.Point(404, 3)
        Me.templistbox1.Name = "templistbox1"
        Me.templistbox1.Size = New System.Drawing.Size(55, 43)
        Me.templistbox1.Sorted = True
        Me.templistbox1.TabIndex = 2
        Me.templistbox1.Visible = False
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(401, 134)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(60, 25)
        Me.KryptonButton1.TabIndex = 4
        Me.KryptonButton1.Values.Text = "Odložit"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.AutoSize = False
        Me.KryptonHeader1.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Secondary
        Me.KryptonHeader1.Location = New System.Drawing.Point(-1, 107)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(467, 23)
        Me.KryptonHeader1.TabIndex = 21
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Odložení"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lblPeriod
        '
        Me.lblPeriod.Location = New System.Drawing.Point(241, 36)
        Me.lblPeriod.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(55, 20)
        Me.lblPeriod.TabIndex = 20
        Me.lblPeriod.Values.Text = "Perioda:"
        '
        'tempdatecontrol
        '
        Me.tempdatecontrol.CalendarTodayDate = New Date(CType(0, Long))
        Me.tempdatecontrol.CalendarTodayText = "Dnes:"
        Me.tempdatecontrol.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.tempdatecontrol.Location = New System.Drawing.Point(279, 136)
        Me.tempdatecontrol.Name = "tempdatecontrol"
        Me.tempdatecontrol.Size = New System.Drawing.Size(117, 21)
        Me.tempdatecontrol.TabIndex = 21
        Me.tempdatecontrol.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(70, 82)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 20)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'lblStav
        '
        Me.lblStav.Location = New System.Drawing.Point(241, 82)
        Me.lblStav.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblStav.Name = "lblStav"
        Me.lblStav.Size = New System.Drawing.Size(36, 20)
        Me.lblStav.TabIndex = 7
        Me.lblStav.Values.Text = "Stav:"
        '
        'rbOdložitO
        '
        Me.rbOdložitO.Location = New System.Drawing.Point(20, 136)
        Me.rbOdložitO.Name = "rbOdložitO"
        Me.rbOdložitO.Size = New System.Drawing.Size(73, 20)
        Me.rbOdložitO.TabIndex = 0
        Me.rbOdložitO.Values.Text = "Odložit o"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(157, 136)
        Me.KryptonLabel7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel7.TabIndex = 2
        Me.KryptonLabel7.Values.Text = "dny/ dnů"
        '
        'lblPriorita
        '
        Me.lblPriorita.Location = New System.Drawing.Point(16, 82)
        Me.lblPriorita.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblPriorita.Name = "lblPriorita"
        Me.lblPriorita.Size = New System.Drawing.Size(52, 20)
        Me.lblPriorita.TabIndex = 6
        Me.lblPriorita.Values.Text = "Priorita:"
        '
        'lblPlánováno
        '
        Me.lblPlánováno.Location = New System.Drawing.Point(16, 59)
        Me.lblPlánováno.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblPlánováno.Name = "lblPlánováno"
        Me.lblPlánováno.Size = New System.Drawing.Size(87, 20)
        Me.lblPlánováno.TabIndex = 5
        Me.lblPlánováno.Values.Text = "Plánováno na:"
        '
        'KryptonNumericUpDown1
        '
        Me.KryptonNumericUpDown1.Location = New System.Drawing.Point(99, 135)
        Me.KryptonNumericUpDown1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.KryptonNumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.KryptonNumericUpDown1.Name = "KryptonNumericUpDown1"
        Me.KryptonNumericUpDown1.Size = New System.Drawing.Size(52, 22)
        Me.KryptonNumericUpDown1.TabIndex = 1
        Me.KryptonNumericUpDown1.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblVytvořeno
        '
        Me.lblVytvořeno.Location = New System.Drawing.Point(241, 59)
        Me.lblVytvořeno.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblVytvořeno.Name = "lblVytvořeno"
        Me.lblVytvořeno.Size = New System.Drawing.Size(69, 20)
        Me.lblVytvořeno.TabIndex = 4
        Me.lblVytvořeno.Values.Text = "Vytvořeno:"
        '
        'lblPopis
        '
        Me.lblPopis.Location = New System.Drawing.Point(16, 36)
        Me.lblPopis.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.lblPopis.Name = "lblPopis"
        Me.lblPopis.Size = New System.Drawing.Size(43, 20)
        Me.lblPopis.TabIndex = 3
        Me.lblPopis.Values.Text = "Popis: "
        '
        'rbOdložitPerioda
        '
        Me.rbOdložitPerioda.Location = New System.Drawing.Point(223, 136)
        Me.rbOdložitPerioda.Name = "rbOdložitPerioda"
        Me.rbOdložitPerioda.Size = New System.Drawing.Size(167, 20)
        Me.rbOdložitPerioda.TabIndex = 3
        Me.rbOdložitPerioda.Values.Text = "Splněno, přesun o periodu"
        '
        'lblUpomínka
        '
        Me.lblUpomínka.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lblUpomínka.Location = New System.Drawing.Point(16, 4)
        Me.lblUpomínka.Name = "lblUpomínka"
        Me.lblUpomínka.Size = New System.Drawing.Size(159, 29)
        Me.lblUpomínka.TabIndex = 2
        Me.lblUpomínka.Values.Text = "Název upomínky"
        '
        'KryptonGroup1
        '
        Me.KryptonGroup1.Location = New System.Drawing.Point(6, 58)
        Me.KryptonGroup1.Name = "KryptonGroup1"
        '
        'KryptonGroup1.Panel
        '
        Me.KryptonGroup1.Panel.Controls.Add(Me.KryptonGroup2)
        Me.KryptonGroup1.Size = New System.Drawing.Size(382, 184)
        Me.KryptonGroup1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.KryptonGroup1.TabIndex = 8
        Me.KryptonGroup1.Visible = False
        '
        'KryptonGroup2
        '
        Me.KryptonGroup2.Location = New System.Drawing.Point(51, 42)
        Me.KryptonGroup2.Name = "KryptonGroup2"
        '
        'KryptonGroup2.Panel
        '
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroup2.Panel.Controls.Add(Me.KryptonButton4)
        Me.KryptonGroup2.Size = New System.Drawing.Size(279, 99)
        Me.KryptonGroup2.TabIndex = 3
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.ItalicControl
        Me.KryptonLabel14.Location = New System.Drawing.Point(16, 15)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(245, 36)
        Me.KryptonLabel14.TabIndex = 0
        Me.KryptonLabel14.Values.Text = "Program je neaktivován." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Počkejte prosím na odstranění tohoto prv" & _
            "ku."
        '
        'KryptonButton4
        '
        Me.KryptonButton4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonButton4.Location = New System.Drawing.Point(15, 57)
        Me.KryptonButton4.Name = "KryptonButton4"
        Me.KryptonButton4.Size = New System.Drawing.Size(246, 25)
        Me.KryptonButton4.TabIndex = 8
        Me.KryptonButton4.TabStop = False
        Me.KryptonButton4.Values.Text = "Zdarma aktivovat"
        '
        'KryptonManager1
        '
        Me.KryptonManager1.GlobalPalette = Me.KryptonPalette1
        Me.KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Custom
        Me.KryptonManager1.GlobalStrings.No = "Ne"
        Me.KryptonManager1.GlobalStrings.Yes = "Ano"
        '
        'KryptonPalette1
        '
        Me.KryptonPalette1.ButtonStyles.ButtonCustom1.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonCustom2.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KryptonPalette1.ButtonStyles.ButtonCustom3.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'niNotify
        '
        Me.niNotify.Icon = CType(resources.GetObject("niNotify.Icon"), System.Drawing.Icon)
        Me.niNotify.Text = "Gold__KGon_6_reNew_ver_6._0._3__201106271"
        '
        'timNeaktivováno
        '
        Me.timNeaktivováno.Interval = 1000
        '
        'TaskNahradit
        '
        Me.TaskNahradit.AllowDialogClose = True
        Me.TaskNahradit.CheckboxText = Nothing
        Me.TaskNahradit.CommandButtons.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonTaskDialogCommand() {Me.KryptonTaskDialogCommand1, Me.KryptonTaskDialogCommand2})
        Me.TaskNahradit.CommonButtons = ComponentFactory.Krypton.Toolkit.TaskDialogButtons.None
        Me.TaskNahradit.Content = "Změna původního názvu"
        Me.TaskNahradit.DefaultRadioButton = Nothing
        Me.TaskNahradit.FooterHyperlink = Nothing
        Me.TaskNahradit.FooterText = Nothing
        Me.TaskNahradit.MainInstruction = "Ukládání upomínky"
        Me.TaskNahradit.Tag = Nothing
        Me.TaskNahradit.WindowTitle = "Gold! PassCage 2"
        '
        'KryptonTaskDialogCommand1
        '
        Me.KryptonTaskDialogCommand1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.KryptonTaskDialogCommand1.ExtraText = ""
        Me.KryptonTaskDialogCommand1.Image = Nothing
        Me.KryptonTaskDialogCommand1.Text = "Nahradit upomínku"
        '
        'KryptonTaskDialogCommand2
        '
        Me.KryptonTaskDialogCommand2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.KryptonTaskDialogCommand2.ExtraText = ""
        Me.KryptonTaskDialogCommand2.Image = Nothing
        Me.KryptonTaskDialogCommand2.Text = "Zachovat obě"
        '
        'myGoldKontextMenu
        '
        Me.myGoldKontextMenu.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.KryptonContextMenuHeading2, Me.KryptonContextMenuItems4, Me.KryptonContextMenuSeparator1, Me.KryptonContextMenuItems5})
        '
        'KryptonContextMenuHeading2
        '
        Me.KryptonContextMenuHeading2.ExtraText = ""
        Me.KryptonContextMenuHeading2.Text = "Možnosti programu"
        '
        'KryptonContextMenuItems4
        '
        Me.KryptonContextMenuItems4.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmiRozšířeníNaPlochu, Me.cmiZvýrazněníUpomínek, Me.cmiSvátky})
        '
        'cmiRozšířeníNaPlochu
        '
        Me.cmiRozšířeníNaPlochu.Text = "Rozšíření na plochu"
        '
        'cmiZvýrazněníUpomínek
        '
        Me.cmiZvýrazněníUpomínek.Text = "Zvýraznění upomínek"
        '
        'cmiSvátky
        '
        Me.cmiSvátky.Text = "Svátky a narozeniny"
        '
        'KryptonContextMenuItems5
        '
        Me.KryptonContextMenuItems5.Items.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.cmiMožnostiOkna, Me.cmiAktualizace, Me.cmiAktivace, Me.cmiOProgramu, Me.cmiZavřítProgram})
        '
        'cmiMožnostiOkna
        '
        Me.cmiMožnostiOkna.Text = "Možnosti okna"
        '
        'cmiAktualizace
        '
        Me.cmiAktualizace.Text = "Aktualizace"
        '
        'cmiAktivace
        '
        Me.cmiAktivace.Text = "Aktivace"
        '
        'cmiOProgramu
        '
        Me.cmiOProgramu.Text = "O programu"
        '
        'cmiZavřítProgram
        '
        Me.cmiZavřítProgram.Text = "Zavřít program"
        '
        'KryptonTaskDialog1
        '
        Me.KryptonTaskDialog1.CheckboxText = Nothing
        Me.KryptonTaskDialog1.Content = Nothing
        Me.KryptonTaskDialog1.DefaultRadioButton = Nothing
        Me.KryptonTaskDialog1.FooterHyperlink = Nothing
        Me.KryptonTaskDialog1.FooterText = Nothing
        Me.KryptonTaskDialog1.MainInstruction = Nothing
        Me.KryptonTaskDialog1.Tag = Nothing
        Me.KryptonTaskDialog1.WindowTitle = Nothing
        '
        'timLoadSvátky
        '
        Me.timLoadSvátky.Enabled = True
        Me.timLoadSvátky.Interval = 5000
        '
        'myGoldMenuButton
        '
        Me.myGoldMenuButton.AllowInheritExtraText = False
        Me.myGoldMenuButton.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.myGoldMenuButton.Image = CType(resources.GetObject("myGoldMenuButton.Image"), System.Drawing.Image)
        Me.myGoldMenuButton.KryptonContextMenu = Me.myGoldKontextMenu
        Me.myGoldMenuButton.UniqueName = "B2F38DC7D0CA48D1C49FBD3417C79BC5"
        '
        'HbtnNeaktivováno
        '
        Me.HbtnNeaktivováno.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.HbtnNeaktivováno.Image = CType(resources.GetObject("HbtnNeaktivováno.Image"), System.Drawing.Image)
        Me.HbtnNeaktivováno.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.ButtonCustom1
        Me.HbtnNeaktivováno.Text = "Neaktivováno, počkejte prosím... 20"
        Me.HbtnNeaktivováno.UniqueName = "4892C02E081D4EC508AB9EB7CC079D33"
        Me.HbtnNeaktivováno.Visible = False
        '
        'HbtnAktivace
        '
        Me.HbtnAktivace.Image = CType(resources.GetObject("HbtnAktivace.Image"), System.Drawing.Image)
        Me.HbtnAktivace.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.ButtonCustom2
        Me.HbtnAktivace.Text = "Aktivace"
        Me.HbtnAktivace.UniqueName = "C20B53B22CAA4611159B6E964BCBB173"
        Me.HbtnAktivace.Visible = False
        '
        'HbtnAktualizace
        '
        Me.HbtnAktualizace.Image = CType(resources.GetObject("HbtnAktualizace.Image"), System.Drawing.Image)
        Me.HbtnAktualizace.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.ButtonCustom2
        Me.HbtnAktualizace.Text = "Aktualizace"
        Me.HbtnAktualizace.UniqueName = "30DE5F4614F446CF7C84C09335C43385"
        Me.HbtnAktualizace.Visible = False
        '
        'HbtnAktualNelze
        '
        Me.HbtnAktualNelze.Image = CType(resources.GetObject("HbtnAktualNelze.Image"), System.Drawing.Image)
        Me.HbtnAktualNelze.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.ButtonCustom1
        Me.HbtnAktualNelze.Text = "Aktualizace"
        Me.HbtnAktualNelze.UniqueName = "28A6118D53E747157692099DBF170230"
        Me.HbtnAktualNelze.Visible = False
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Image = CType(resources.GetObject("ButtonSpecAny1.Image"), System.Drawing.Image)
        Me.ButtonSpecAny1.UniqueName = "9C39ECDBAF404A2FE68AD8E0DB0ABDBA"
        '
        'ButtonSpecAny2
        '
        Me.ButtonSpecAny2.Image = CType(resources.GetObject("ButtonSpecAny2.Image"), System.Drawing.Image)
        Me.ButtonSpecAny2.UniqueName = "5D935F84118641D856A88750477FE3E5"
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.myGoldMenuButton, Me.HbtnNeaktivováno, Me.HbtnAktivace, Me.HbtnAktualizace, Me.HbtnAktualNelze, Me.ButtonSpecAny2})
        Me.ClientSize = New System.Drawing.Size(884, 512)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 550)
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "Home"
        Me.ShowIcon = False
        Me.Text = "Gold! RemindBoard 2"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonHeaderGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonHeaderGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.KryptonHeaderGroup3.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup3.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup3.ResumeLayout(False)
        Me.KryptonHeaderGroup2.Panel.ResumeLayout(False)
        Me.KryptonHeaderGroup2.Panel.PerformLayout()
        CType(Me.KryptonHeaderGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonHeaderGroup2.ResumeLayout(False)
        CType(Me.tbEditStav, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbEditPriorita, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot5.Panel.ResumeLayout(False)
        Me.bgSlot5.Panel.PerformLayout()
        CType(Me.bgSlot5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot5.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup1.ResumeLayout(False)
        Me.KryptonGroup2.Panel.ResumeLayout(False)
        Me.KryptonGroup2.Panel.PerformLayout()
        CType(Me.KryptonGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroup2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
