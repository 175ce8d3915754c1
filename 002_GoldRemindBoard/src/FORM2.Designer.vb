<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class form2
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(form2))
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.bgSlot1 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.HbtnUložitRozšíření = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.tempTrans1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.chbRozšířeníUAC = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chStartup = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.chbOnTop = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbPrůhlednost = New ComponentFactory.Krypton.Toolkit.KryptonTrackBar
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.chbOnTask = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.gbOnlineAktivace = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.btnAktOnline = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.bgSlot2 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ButtonSpecHeaderGroup5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.HbtnAktualizovat = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ButtonSpecHeaderGroup1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonGroupBox3 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rbIko4 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbIko3 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbIko2 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbIko1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KryptonGroupBox2 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.chbOddělovač = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.bgSlot3 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.HbtnAktivaceOnline = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ButtonSpecHeaderGroup2 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot3 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.KryptonGroupBox6 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonGroupBox5 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.lbSvátky = New ComponentFactory.Krypton.Toolkit.KryptonListBox
        Me.KryptonGroupBox4 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.rbOst = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.rbSva = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.rbNar = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox
        Me.ButtonSpecAny1 = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.tbJméno = New ComponentFactory.Krypton.Toolkit.KryptonTextBox
        Me.tbDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
        Me.bgSlot4 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.HbtnUložit = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.ButtonSpecHeaderGroup3 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.bgSlot5 = New ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
        Me.ButtonSpecHeaderGroup4 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.hbtnSlot5 = New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
        Me.myGoldHeadico = New ComponentFactory.Krypton.Toolkit.ButtonSpecAny
        Me.KryptonGroupBox7 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.bgSlot1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot1.Panel.SuspendLayout()
        Me.bgSlot1.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        CType(Me.gbOnlineAktivace, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbOnlineAktivace.Panel.SuspendLayout()
        Me.gbOnlineAktivace.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgSlot2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot2.Panel.SuspendLayout()
        Me.bgSlot2.SuspendLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox3.Panel.SuspendLayout()
        Me.KryptonGroupBox3.SuspendLayout()
        CType(Me.KryptonGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox2.Panel.SuspendLayout()
        Me.KryptonGroupBox2.SuspendLayout()
        CType(Me.bgSlot3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot3.Panel.SuspendLayout()
        Me.bgSlot3.SuspendLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox6.Panel.SuspendLayout()
        Me.KryptonGroupBox6.SuspendLayout()
        CType(Me.KryptonGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox5.Panel.SuspendLayout()
        Me.KryptonGroupBox5.SuspendLayout()
        CType(Me.KryptonGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox4.Panel.SuspendLayout()
        Me.KryptonGroupBox4.SuspendLayout()
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bgSlot4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot4.SuspendLayout()
        CType(Me.bgSlot5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.bgSlot5.SuspendLayout()
        CType(Me.KryptonGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox7.Panel.SuspendLayout()
        Me.KryptonGroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(865, 562)
        Me.KryptonPanel1.StateCommon.Image = CType(resources.GetObject("KryptonPanel1.StateCommon.Image"), System.Drawing.Image)
        Me.KryptonPanel1.StateCommon.ImageStyle = ComponentFactory.Krypton.Toolkit.PaletteImageStyle.BottomRight
        Me.KryptonPanel1.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.FlowLayoutPanel1.Controls.Add(Me.bgSlot1)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgSlot2)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgSlot3)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgSlot4)
        Me.FlowLayoutPanel1.Controls.Add(Me.bgSlot5)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(865, 562)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'bgSlot1
        '
        Me.bgSlot1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnUložitRozšíření, Me.tempTrans1, Me.hbtnSlot1})
        Me.bgSlot1.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot1.Location = New System.Drawing.Point(0, 1)
        Me.bgSlot1.Margin = New System.Windows.Forms.Padding(0, 1, 0, 3)
        Me.bgSlot1.MaximumSize = New System.Drawing.Size(864, 244)
        Me.bgSlot1.MinimumSize = New System.Drawing.Size(864, 32)
        Me.bgSlot1.Name = "bgSlot1"
        '
        'bgSlot1.Panel
        '
        Me.bgSlot1.Panel.Controls.Add(Me.KryptonGroupBox1)
        Me.bgSlot1.Panel.Controls.Add(Me.gbOnlineAktivace)
        Me.bgSlot1.Size = New System.Drawing.Size(864, 32)
        Me.bgSlot1.TabIndex = 0
        Me.bgSlot1.ValuesPrimary.Heading = "Rozšíření na plochu"
        Me.bgSlot1.ValuesPrimary.Image = CType(resources.GetObject("bgSlot1.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot1.ValuesSecondary.Heading = "Nastavení pro rozšření na plochu"
        '
        'HbtnUložitRozšíření
        '
        Me.HbtnUložitRozšíření.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.FormClose
        Me.HbtnUložitRozšíření.Text = "Uložit"
        Me.HbtnUložitRozšíření.UniqueName = "8BA52D1BD10F426473AD4D7796671FFC"
        '
        'tempTrans1
        '
        Me.tempTrans1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.tempTrans1.Image = CType(resources.GetObject("tempTrans1.Image"), System.Drawing.Image)
        Me.tempTrans1.UniqueName = "8555BCC6878C418B44B33C4AB1AEC896"
        '
        'hbtnSlot1
        '
        Me.hbtnSlot1.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.hbtnSlot1.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(480, 7)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.chbRozšířeníUAC)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel15)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel2)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel1)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel7)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.chStartup)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.chbOnTop)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel13)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.tbPrůhlednost)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel12)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.chbOnTask)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.KryptonLabel11)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(372, 174)
        Me.KryptonGroupBox1.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox1.TabIndex = 18
        Me.KryptonGroupBox1.Text = "Nastavení"
        Me.KryptonGroupBox1.Values.Heading = "Nastavení"
        '
        'chbRozšířeníUAC
        '
        Me.chbRozšířeníUAC.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbRozšířeníUAC.Location = New System.Drawing.Point(220, 129)
        Me.chbRozšířeníUAC.Name = "chbRozšířeníUAC"
        Me.chbRozšířeníUAC.Size = New System.Drawing.Size(70, 20)
        Me.chbRozšířeníUAC.TabIndex = 20
        Me.chbRozšířeníUAC.Text = "Zapnuto"
        Me.chbRozšířeníUAC.Values.Text = "Zapnuto"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(3, 129)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(222, 20)
        Me.KryptonLabel15.TabIndex = 19
        Me.KryptonLabel15.Values.Text = "Spouštět UAC verzi hlavního programu"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(320, 104)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel2.TabIndex = 18
        Me.KryptonLabel2.Values.Text = "False"
        Me.KryptonLabel2.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(304, 20)
        Me.KryptonLabel1.TabIndex = 17
        Me.KryptonLabel1.Values.Text = "Toto nastavení se projeví až při příštím startu rozšíření"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 26)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel7.TabIndex = 9
        Me.KryptonLabel7.Values.Text = "Neprůhlednost okna"
        '
        'chStartup
        '
        Me.chStartup.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chStartup.Location = New System.Drawing.Point(220, 104)
        Me.chStartup.Name = "chStartup"
        Me.chStartup.Size = New System.Drawing.Size(70, 20)
        Me.chStartup.TabIndex = 16
        Me.chStartup.Text = "Zapnuto"
        Me.chStartup.Values.Text = "Zapnuto"
        '
        'chbOnTop
        '
        Me.chbOnTop.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTop.Location = New System.Drawing.Point(220, 52)
        Me.chbOnTop.Name = "chbOnTop"
        Me.chbOnTop.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTop.TabIndex = 10
        Me.chbOnTop.Text = "Zapnuto"
        Me.chbOnTop.Values.Text = "Zapnuto"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(3, 104)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(202, 20)
        Me.KryptonLabel13.TabIndex = 15
        Me.KryptonLabel13.Values.Text = "Spustit rozšíření při startu počítače:"
        '
        'tbPrůhlednost
        '
        Me.tbPrůhlednost.BackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.tbPrůhlednost.DrawBackground = True
        Me.tbPrůhlednost.Location = New System.Drawing.Point(220, 26)
        Me.tbPrůhlednost.Maximum = 100
        Me.tbPrůhlednost.Minimum = 20
        Me.tbPrůhlednost.Name = "tbPrůhlednost"
        Me.tbPrůhlednost.Size = New System.Drawing.Size(135, 20)
        Me.tbPrůhlednost.TabIndex = 8
        Me.tbPrůhlednost.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.tbPrůhlednost.TrackBarSize = ComponentFactory.Krypton.Toolkit.PaletteTrackBarSize.Small
        Me.tbPrůhlednost.Value = 100
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(3, 78)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel12.TabIndex = 14
        Me.KryptonLabel12.Values.Text = "Zobrazit na hlavním panelu"
        '
        'chbOnTask
        '
        Me.chbOnTask.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOnTask.Location = New System.Drawing.Point(220, 78)
        Me.chbOnTask.Name = "chbOnTask"
        Me.chbOnTask.Size = New System.Drawing.Size(70, 20)
        Me.chbOnTask.TabIndex = 11
        Me.chbOnTask.Text = "Zapnuto"
        Me.chbOnTask.Values.Text = "Zapnuto"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(3, 52)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel11.TabIndex = 13
        Me.KryptonLabel11.Values.Text = "Rozšíření vždy nahoře"
        '
        'gbOnlineAktivace
        '
        Me.gbOnlineAktivace.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.gbOnlineAktivace.Location = New System.Drawing.Point(11, 7)
        Me.gbOnlineAktivace.Name = "gbOnlineAktivace"
        '
        'gbOnlineAktivace.Panel
        '
        Me.gbOnlineAktivace.Panel.Controls.Add(Me.PictureBox1)
        Me.gbOnlineAktivace.Panel.Controls.Add(Me.KryptonLabel3)
        Me.gbOnlineAktivace.Panel.Controls.Add(Me.btnAktOnline)
        Me.gbOnlineAktivace.Size = New System.Drawing.Size(463, 175)
        Me.gbOnlineAktivace.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.gbOnlineAktivace.TabIndex = 17
        Me.gbOnlineAktivace.Text = "Rozšíření na plochu"
        Me.gbOnlineAktivace.Values.Heading = "Rozšíření na plochu"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(222, 26)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(224, 111)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(-2, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(301, 36)
        Me.KryptonLabel3.TabIndex = 3
        Me.KryptonLabel3.Values.Text = "Rozšíření zobrazuje dnešní upomínky přímo na ploše." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tak už na ně určitě nezapomenete."
        '
        'btnAktOnline
        '
        Me.btnAktOnline.Location = New System.Drawing.Point(29, 112)
        Me.btnAktOnline.Name = "btnAktOnline"
        Me.btnAktOnline.Size = New System.Drawing.Size(152, 25)
        Me.btnAktOnline.TabIndex = 0
        Me.btnAktOnline.Values.Text = "Spustit nyní"
        '
        'bgSlot2
        '
        Me.bgSlot2.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ButtonSpecHeaderGroup5, Me.HbtnAktualizovat, Me.ButtonSpecHeaderGroup1, Me.hbtnSlot2})
        Me.bgSlot2.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot2.Location = New System.Drawing.Point(0, 36)
        Me.bgSlot2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.bgSlot2.MaximumSize = New System.Drawing.Size(864, 173)
        Me.bgSlot2.MinimumSize = New System.Drawing.Size(864, 32)
        Me.bgSlot2.Name = "bgSlot2"
        '
        'bgSlot2.Panel
        '
        Me.bgSlot2.Panel.Controls.Add(Me.KryptonGroupBox3)
        Me.bgSlot2.Panel.Controls.Add(Me.KryptonGroupBox2)
        Me.bgSlot2.Size = New System.Drawing.Size(864, 32)
        Me.bgSlot2.TabIndex = 1
        Me.bgSlot2.ValuesPrimary.Heading = "Zvýraznění dnešních upomínek"
        Me.bgSlot2.ValuesPrimary.Image = CType(resources.GetObject("bgSlot2.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot2.ValuesSecondary.Heading = "Nastavte si zvýrazňování upomínek"
        '
        'ButtonSpecHeaderGroup5
        '
        Me.ButtonSpecHeaderGroup5.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.FormClose
        Me.ButtonSpecHeaderGroup5.Text = "Uložit"
        Me.ButtonSpecHeaderGroup5.UniqueName = "42075C50CE94414165892EDFE0A49A5E"
        '
        'HbtnAktualizovat
        '
        Me.HbtnAktualizovat.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.FormClose
        Me.HbtnAktualizovat.Text = "Aktualizovat"
        Me.HbtnAktualizovat.UniqueName = "78AFBFDC5148427FC78EB5F79966D4D9"
        Me.HbtnAktualizovat.Visible = False
        '
        'ButtonSpecHeaderGroup1
        '
        Me.ButtonSpecHeaderGroup1.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecHeaderGroup1.Image = CType(resources.GetObject("ButtonSpecHeaderGroup1.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup1.UniqueName = "2DF07041B560409720BF4C649EA786FA"
        '
        'hbtnSlot2
        '
        Me.hbtnSlot2.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.hbtnSlot2.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        '
        'KryptonGroupBox3
        '
        Me.KryptonGroupBox3.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox3.Location = New System.Drawing.Point(368, 9)
        Me.KryptonGroupBox3.Name = "KryptonGroupBox3"
        '
        'KryptonGroupBox3.Panel
        '
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.KryptonLabel5)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.rbIko4)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.rbIko3)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.rbIko2)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.rbIko1)
        Me.KryptonGroupBox3.Size = New System.Drawing.Size(484, 99)
        Me.KryptonGroupBox3.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox3.TabIndex = 19
        Me.KryptonGroupBox3.Text = "Ikona dnešních upomínek"
        Me.KryptonGroupBox3.Values.Heading = "Ikona dnešních upomínek"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(348, 20)
        Me.KryptonLabel5.TabIndex = 4
        Me.KryptonLabel5.Values.Text = "Zvolte si jednu z ikon, kterou chcete označit dnešní upomínky."
        '
        'rbIko4
        '
        Me.rbIko4.Location = New System.Drawing.Point(354, 36)
        Me.rbIko4.Name = "rbIko4"
        Me.rbIko4.Size = New System.Drawing.Size(40, 24)
        Me.rbIko4.TabIndex = 3
        Me.rbIko4.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources.iko_dnes4
        Me.rbIko4.Values.Text = ""
        '
        'rbIko3
        '
        Me.rbIko3.Location = New System.Drawing.Point(264, 36)
        Me.rbIko3.Name = "rbIko3"
        Me.rbIko3.Size = New System.Drawing.Size(52, 24)
        Me.rbIko3.TabIndex = 2
        Me.rbIko3.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources.iko_dnes3
        Me.rbIko3.Values.Text = ""
        '
        'rbIko2
        '
        Me.rbIko2.Location = New System.Drawing.Point(174, 36)
        Me.rbIko2.Name = "rbIko2"
        Me.rbIko2.Size = New System.Drawing.Size(52, 24)
        Me.rbIko2.TabIndex = 1
        Me.rbIko2.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources.iko_dnes2
        Me.rbIko2.Values.Text = ""
        '
        'rbIko1
        '
        Me.rbIko1.Checked = True
        Me.rbIko1.Location = New System.Drawing.Point(86, 36)
        Me.rbIko1.Name = "rbIko1"
        Me.rbIko1.Size = New System.Drawing.Size(50, 24)
        Me.rbIko1.TabIndex = 0
        Me.rbIko1.Values.Image = Global.Gold_RemindBoard.My.Resources.Resources.iko_dnes1
        Me.rbIko1.Values.Text = ""
        '
        'KryptonGroupBox2
        '
        Me.KryptonGroupBox2.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox2.Location = New System.Drawing.Point(11, 9)
        Me.KryptonGroupBox2.Name = "KryptonGroupBox2"
        '
        'KryptonGroupBox2.Panel
        '
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.chbOddělovač)
        Me.KryptonGroupBox2.Panel.Controls.Add(Me.KryptonLabel4)
        Me.KryptonGroupBox2.Size = New System.Drawing.Size(351, 99)
        Me.KryptonGroupBox2.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox2.TabIndex = 18
        Me.KryptonGroupBox2.Text = "Oddělovač před dnešní upomínky"
        Me.KryptonGroupBox2.Values.Heading = "Oddělovač před dnešní upomínky"
        '
        'chbOddělovač
        '
        Me.chbOddělovač.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chbOddělovač.Location = New System.Drawing.Point(131, 45)
        Me.chbOddělovač.Name = "chbOddělovač"
        Me.chbOddělovač.Size = New System.Drawing.Size(70, 20)
        Me.chbOddělovač.TabIndex = 11
        Me.chbOddělovač.Text = "Zapnuto"
        Me.chbOddělovač.Values.Text = "Zapnuto"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(0, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(347, 36)
        Me.KryptonLabel4.TabIndex = 3
        Me.KryptonLabel4.Values.Text = "Zobrazí se mezi upomínkami prázdný řádek s dnešním datem." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Přesně poté vidíte, kde se mezi up" & _
            "omínkami nacházíte."
        '
        'bgSlot3
        '
        Me.bgSlot3.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnAktivaceOnline, Me.ButtonSpecHeaderGroup2, Me.hbtnSlot3})
        Me.bgSlot3.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot3.Location = New System.Drawing.Point(0, 71)
        Me.bgSlot3.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.bgSlot3.MaximumSize = New System.Drawing.Size(864, 395)
        Me.bgSlot3.MinimumSize = New System.Drawing.Size(864, 32)
        Me.bgSlot3.Name = "bgSlot3"
        '
        'bgSlot3.Panel
        '
        Me.bgSlot3.Panel.Controls.Add(Me.KryptonGroupBox7)
        Me.bgSlot3.Panel.Controls.Add(Me.KryptonGroupBox6)
        Me.bgSlot3.Panel.Controls.Add(Me.KryptonGroupBox5)
        Me.bgSlot3.Panel.Controls.Add(Me.KryptonGroupBox4)
        Me.bgSlot3.Size = New System.Drawing.Size(864, 32)
        Me.bgSlot3.TabIndex = 2
        Me.bgSlot3.ValuesPrimary.Heading = "Svátky a narozeniny"
        Me.bgSlot3.ValuesPrimary.Image = CType(resources.GetObject("bgSlot3.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot3.ValuesSecondary.Heading = "Nezapomeňte na svátky a narozeniny"
        '
        'HbtnAktivaceOnline
        '
        Me.HbtnAktivaceOnline.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.FormClose
        Me.HbtnAktivaceOnline.Text = "Aktivovat program online"
        Me.HbtnAktivaceOnline.UniqueName = "41A181305DD94898A8AB2B56E9B1F57B"
        Me.HbtnAktivaceOnline.Visible = False
        '
        'ButtonSpecHeaderGroup2
        '
        Me.ButtonSpecHeaderGroup2.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecHeaderGroup2.Image = CType(resources.GetObject("ButtonSpecHeaderGroup2.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup2.UniqueName = "F85C9798A2D742773381D7E5C9A11B05"
        '
        'hbtnSlot3
        '
        Me.hbtnSlot3.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[True]
        Me.hbtnSlot3.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.hbtnSlot3.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        '
        'KryptonGroupBox6
        '
        Me.KryptonGroupBox6.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox6.Location = New System.Drawing.Point(450, 249)
        Me.KryptonGroupBox6.Name = "KryptonGroupBox6"
        '
        'KryptonGroupBox6.Panel
        '
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonButton2)
        Me.KryptonGroupBox6.Size = New System.Drawing.Size(229, 83)
        Me.KryptonGroupBox6.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox6.TabIndex = 25
        Me.KryptonGroupBox6.Text = "Odebrání záznamu"
        Me.KryptonGroupBox6.Values.Heading = "Odebrání záznamu"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(12, 7)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(146, 20)
        Me.KryptonLabel14.TabIndex = 24
        Me.KryptonLabel14.Values.Text = "Odebrat vybraný záznam"
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(12, 29)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(201, 25)
        Me.KryptonButton2.TabIndex = 23
        Me.KryptonButton2.Values.Text = "Odebrat"
        '
        'KryptonGroupBox5
        '
        Me.KryptonGroupBox5.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox5.Location = New System.Drawing.Point(263, 9)
        Me.KryptonGroupBox5.Name = "KryptonGroupBox5"
        '
        'KryptonGroupBox5.Panel
        '
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.lbSvátky)
        Me.KryptonGroupBox5.Size = New System.Drawing.Size(181, 323)
        Me.KryptonGroupBox5.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox5.TabIndex = 20
        Me.KryptonGroupBox5.Text = "Záznamy"
        Me.KryptonGroupBox5.Values.Heading = "Záznamy"
        '
        'lbSvátky
        '
        Me.lbSvátky.Location = New System.Drawing.Point(3, 3)
        Me.lbSvátky.Name = "lbSvátky"
        Me.lbSvátky.Size = New System.Drawing.Size(171, 295)
        Me.lbSvátky.Sorted = True
        Me.lbSvátky.TabIndex = 0
        '
        'KryptonGroupBox4
        '
        Me.KryptonGroupBox4.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox4.Location = New System.Drawing.Point(450, 9)
        Me.KryptonGroupBox4.Name = "KryptonGroupBox4"
        '
        'KryptonGroupBox4.Panel
        '
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.rbOst)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.rbSva)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.rbNar)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonButton1)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonComboBox1)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel9)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel8)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel6)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.tbJméno)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.tbDate)
        Me.KryptonGroupBox4.Size = New System.Drawing.Size(229, 234)
        Me.KryptonGroupBox4.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox4.TabIndex = 19
        Me.KryptonGroupBox4.Text = "Přidat nebo upravit záznam"
        Me.KryptonGroupBox4.Values.Heading = "Přidat nebo upravit záznam"
        '
        'rbOst
        '
        Me.rbOst.Checked = True
        Me.rbOst.Location = New System.Drawing.Point(65, 116)
        Me.rbOst.Name = "rbOst"
        Me.rbOst.Size = New System.Drawing.Size(62, 20)
        Me.rbOst.TabIndex = 22
        Me.rbOst.Values.Text = "Ostatní"
        '
        'rbSva
        '
        Me.rbSva.Location = New System.Drawing.Point(65, 90)
        Me.rbSva.Name = "rbSva"
        Me.rbSva.Size = New System.Drawing.Size(58, 20)
        Me.rbSva.TabIndex = 21
        Me.rbSva.Values.Text = "Svátek"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(13, 64)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(30, 20)
        Me.KryptonLabel10.TabIndex = 20
        Me.KryptonLabel10.Values.Text = "Typ"
        '
        'rbNar
        '
        Me.rbNar.Location = New System.Drawing.Point(65, 64)
        Me.rbNar.Name = "rbNar"
        Me.rbNar.Size = New System.Drawing.Size(85, 20)
        Me.rbNar.TabIndex = 19
        Me.rbNar.Values.Text = "Narozeniny"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(13, 174)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(200, 25)
        Me.KryptonButton1.TabIndex = 18
        Me.KryptonButton1.Values.Text = "Přidat záznam"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.KryptonComboBox1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.KryptonComboBox1.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.ButtonSpecAny1})
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 130
        Me.KryptonComboBox1.Items.AddRange(New Object() {"Adam 1224", "Adéla 0902", "Adolf 0617", "Adriana 0626", "Agáta 1014", "Alan 0814", "Albert 1121", "Albína 1216", "Alena 0813", "Aleš 0413", "Alexandr 0227", "Alexandra 0421", "Alexej 0503", "Alice 0115", "Alois 0621", "Alžběta 1119", "Ambrož 1207", "Anastázie 0415", "Anděla 0311", "Andrea 0926", "Andrej 1011", "Aneta 0517", "Anežka 0302", "Anna 0726", "Antonie 0612", "Antonín 0613", "Apolena 0209", "Arnošt 0330", "Artur 1126", "Augustýn 0828", "Barbora 1204", "Bartoloměj 0824", "Beáta 1025", "Bedřich 0301", "Běla 0121", "Benedikt 1112", "Bernard 0820", "Berta 0923", "Blahoslav 0430", "Blanka 1202", "Blažej 0203", "Blažena 0510", "Bohdan 1109", "Bohdana 0111", "Bohumil 1003", "Bohumila 1228", "Bohumír 1108", "Bohuslav 0822", "Bohuslava 0707", "Boleslav 0906", "Bonifác 0514", "Boris 0905", "Bořek 0712", "Bořivoj 0730", "Božena 0211", "Brigita 1021", "Bronislav 0903", "Bruno 0611", "Břetislav 0110", "Cecílie 1122", "Ctibor 0509", "Ctirad 0116", "Cyril 0705", "Čeněk 0719", "Čestmír 0108", "Dagmar 1220", "Dalibor 0604", "Dalimil 0105", "Dana 1211", "Daniel 1217", "Daniela 0909", "Darina 0922", "Darja 0410", "David 1230", "Denisa 0911", "Diana 0104", "Dita 0327", "Dobromila 0205", "Dobroslav 0605", "Dominik 0804", "Dorota 0226", "Doubravka 0119", "Drahomíra 0718", "Drahoslav 0117", "Drahoslava 0709", "Dušan 0409", "Edita 0113", "Eduard 0318", "Elena 0316", "Eliška 1005", "Ema 0408", "Emanuel 0326", "Emil 0522", "Emílie 1124", "Erik 1026", "Erika 0402", "Ester 1219", "Eva 1224", "Evelína 0829", "Evžen 1110", "Evženie 0422", "Felix 1101", "Ferdinand 0530", "Filip 0526", "František 1004", "Františka 0309", "Gabriel 0324", "Gabriela 0308", "Gita 0610", "Gizela 0218", "Gustav 0802", "Hana 0815", "Hanuš 1006", "Havel 1016", "Hedvika 1017", "Helena 0818", "Herbert 0316", "Hermína 0407", "Horymír 0229", "Hubert 1103", "Hugo 0401", "Hynek 0201", "Ida 0315", "Ignác 0731", "Igor 1001", "Ilja 0720", "Ilona 0120", "Ingrid 0127", "Irena 0416", "Irma 0910", "Iva 1201", "Ivan 0625", "Ivana 0404", "Iveta 0607", "Ivo 0519", "Ivona 0323", "Izabela 0411", "Jáchym 0816", "Jakub 0725", "Jan 0624", "Jana 0524", "Jarmil 0602", "Jarmila 0204", "Jaromír 0924", "Jaroslav 0427", "Jaroslava 0701", "Jeroným 0930", "Jindřich 0715", "Jindřiška 0904", "Jiří 0424", "Jiřina 0215", "Jitka 1205", "Johana 0821", "Jolana 0915", "Jonáš 0927", "Josef 0319", "Judita 1229", "Julie 1210", "Julius 0412", "Justýna 1007", "Kamil 0303", "Kamila 0531", "Karel 1104", "Karina 0102", "Karolína 0714", "Kateřina 1125", "Kazimír 0305", "Klára 0812", "Klaudie 0505", "Klement 1123", "Kristián 0805", "Kristýna 0724", "Kryštof 0918", "Květa 0620", "Květoslav 0504", "Květoslava 1208", "Kvido 0331", "Lada 0807", "Ladislav 0627", "Laura 0601", "Lenka 0221", "Leona 0322", "Leopold 1115", "Leoš 0619", "Liběna 1106", "Libor 0723", "Libuše 0710", "Liliana 0225", "Linda 0901", "Ljuba 0216", "Lubomír 0628", "Lubor 0913", "Luboš 0716", "Lucie 1213", "Luděk 0826", "Ludmila 0916", "Ludvík 0819", "Lukáš 1018", "Lumír 0228", "Lýdie 1214", "Magdaléna 0722", "Mahulena 1117", "Marcel 1012", "Marcela 0420", "Marek 0425", "Marián 0325", "Mariana 0908", "Marie 0912", "Marika 0131", "Marina 1010", "Markéta 0713", "Marta 0729", "Martin 1111", "Martina 0717", "Matěj 0224", "Matouš 0921", "Matylda 0314", "Maxim 0529", "Medard 0608", "Metoděj 0705", "Michaela 1019", "Michal 0929", "Mikuláš 1206", "Milada 0208", "Milan 0618", "Milena 0124", "Miloslav 1218", "Miloslava 0217", "Miloš 0125", "Miluše 0803", "Miriam 1105", "Miroslav 0306", "Miroslava 0405", "Mojmír 0210", "Monika 0521", "Naděžda 0917", "Natálie 1221", "Nataša 0518", "Nela 0202", "Nikola 1120", "Nina 1024", "Nora 0708", "Norbert 0606", "Oldřich 0220", "Oldřiška 0806", "Oleg 0920", "Olga 0711", "Oliver 1002", "Olívie 1002", "Ondřej 1130", "Oskar 0801", "Otakar 0827", "Otmar 1116", "Oto 0426", "Otýlie 0128", "Pankrác 0512", "Patricie 0702", "Patrik 0219", "Pavel 0629", "Pavla 0622", "Pavlína 0831", "Petr 0222", "Petr 0629", "Petra 0817", "Pravoslav 0112", "Prokop 0704", "Přemysl 0516", "Radana 1215", "Radek 0321", "Radim 0825", "Radka 0914", "Radmila 0103", "Radomír 0703", "Radoslav 0506", "Radovan 0114", "Regína 0907", "Renáta 1013", "René 1128", "Richard 0403", "Robert 0429", "Robin 0130", "Roland 0614", "Roman 0809", "Romana 1118", "Rostislav 0419", "Rudolf 0417", "Rút 0314", "Růžena 0313", "Řehoř 0312", "Sabina 1022", "Samuel 0901", "Sandra 0823", "Sára 1009", "Saskie 1107", "Sáva 1114", "Servác 0513", "Silvestr 1231", "Silvie 1029", "Simona 1212", "Slavěna 0212", "Slavomír 0122", "Soběslav 0808", "Soňa 0328", "Stanislav 0507", "Stanislava 0609", "Stela 0304", "Svatava 0511", "Svatopluk 0223", "Svatoslav 1203", "Světlana 0320", "Šárka 0630", "Šarlota 1027", "Šimon 1222", "Štefan 1009", "Štěpán 1226", "Štěpánka 1031", "Tadeáš 1030", "Tamara 0603", "Taťána 0329", "Teodor 1023", "Tereza 1015", "Tibor 1113", "Tomáš 0307", "Václav 0928", "Valdemar 0527", "Valentýn 0214", "Valérie 0418", "Vanda 0206", "Vavřinec 0810", "Věnceslav 0213", "Vendelín 1020", "Vendula 0406", "Věra 1008", "Veronika 0207", "Věroslav 0727", "Viktor 0728", "Viktorie 0310", "Vilém 0528", "Vilma 0107", "Vincenc 0414", "Viola 0525", "Vít 0615", "Vítězslav 0721", "Vladan 0109", "Vladěna 0830", "Vladimír 0523", "Vladislav 0118", "Vlasta 1223", "Vlastimil 0317", "Vlastislav 0428", "Vojtěch 0423", "Vratislav 1209", "Xenie 1127", "Zbyněk 0616", "Zbyšek 0520", "Zdeněk 0123", "Zdeňka 0623", "Zdislava 0129", "Zikmund 0502", "Zina 1129", "Zita 0919", "Zlata 0925", "Zora 0126", "Zuzana 0811", "Žaneta 1227", "Žofie 0515"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(64, 140)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(148, 21)
        Me.KryptonComboBox1.TabIndex = 17
        '
        'ButtonSpecAny1
        '
        Me.ButtonSpecAny1.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.ArrowUp
        Me.ButtonSpecAny1.UniqueName = "3981A51F8F1E4AAD80A848FEFB02C65F"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(12, 140)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel9.TabIndex = 16
        Me.KryptonLabel9.Values.Text = "Hledat"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(13, 38)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel8.TabIndex = 14
        Me.KryptonLabel8.Values.Text = "Jméno"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(12, 11)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel6.TabIndex = 13
        Me.KryptonLabel6.Values.Text = "Datum"
        '
        'tbJméno
        '
        Me.tbJméno.Location = New System.Drawing.Point(65, 38)
        Me.tbJméno.Name = "tbJméno"
        Me.tbJméno.Size = New System.Drawing.Size(148, 20)
        Me.tbJméno.TabIndex = 3
        '
        'tbDate
        '
        Me.tbDate.CalendarTodayDate = New Date(CType(0, Long))
        Me.tbDate.CalendarTodayFormat = ""
        Me.tbDate.CalendarTodayText = "Dnes:"
        Me.tbDate.CustomFormat = "dd.MM."
        Me.tbDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.tbDate.Location = New System.Drawing.Point(65, 11)
        Me.tbDate.Name = "tbDate"
        Me.tbDate.Size = New System.Drawing.Size(58, 21)
        Me.tbDate.TabIndex = 12
        '
        'bgSlot4
        '
        Me.bgSlot4.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.HbtnUložit, Me.ButtonSpecHeaderGroup3, Me.hbtnSlot4})
        Me.bgSlot4.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot4.Location = New System.Drawing.Point(0, 106)
        Me.bgSlot4.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.bgSlot4.MaximumSize = New System.Drawing.Size(864, 225)
        Me.bgSlot4.MinimumSize = New System.Drawing.Size(864, 32)
        Me.bgSlot4.Name = "bgSlot4"
        Me.bgSlot4.Size = New System.Drawing.Size(864, 32)
        Me.bgSlot4.TabIndex = 3
        Me.bgSlot4.ValuesPrimary.Heading = "FreeSlot"
        Me.bgSlot4.ValuesPrimary.Image = CType(resources.GetObject("bgSlot4.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot4.ValuesSecondary.Description = "FreeSlot"
        Me.bgSlot4.ValuesSecondary.Heading = "FreeSlot"
        Me.bgSlot4.Visible = False
        '
        'HbtnUložit
        '
        Me.HbtnUložit.Style = ComponentFactory.Krypton.Toolkit.PaletteButtonStyle.FormClose
        Me.HbtnUložit.Text = "Uložit změny"
        Me.HbtnUložit.UniqueName = "E376096D0A3543229E943D645B4B0B90"
        Me.HbtnUložit.Visible = False
        '
        'ButtonSpecHeaderGroup3
        '
        Me.ButtonSpecHeaderGroup3.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecHeaderGroup3.Image = CType(resources.GetObject("ButtonSpecHeaderGroup3.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup3.UniqueName = "9CDDFB889A9B404AC68D807F7382F970"
        '
        'hbtnSlot4
        '
        Me.hbtnSlot4.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.hbtnSlot4.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        '
        'bgSlot5
        '
        Me.bgSlot5.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup() {Me.ButtonSpecHeaderGroup4, Me.hbtnSlot5})
        Me.bgSlot5.HeaderPositionSecondary = ComponentFactory.Krypton.Toolkit.VisualOrientation.Top
        Me.bgSlot5.Location = New System.Drawing.Point(0, 141)
        Me.bgSlot5.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.bgSlot5.MaximumSize = New System.Drawing.Size(864, 225)
        Me.bgSlot5.MinimumSize = New System.Drawing.Size(864, 32)
        Me.bgSlot5.Name = "bgSlot5"
        Me.bgSlot5.Size = New System.Drawing.Size(864, 32)
        Me.bgSlot5.TabIndex = 4
        Me.bgSlot5.ValuesPrimary.Heading = "FreeSlot"
        Me.bgSlot5.ValuesPrimary.Image = CType(resources.GetObject("bgSlot5.ValuesPrimary.Image"), System.Drawing.Image)
        Me.bgSlot5.ValuesSecondary.Description = "FreeSlot"
        Me.bgSlot5.ValuesSecondary.Heading = "FreeSlot"
        Me.bgSlot5.Visible = False
        '
        'ButtonSpecHeaderGroup4
        '
        Me.ButtonSpecHeaderGroup4.Enabled = ComponentFactory.Krypton.Toolkit.ButtonEnabled.[False]
        Me.ButtonSpecHeaderGroup4.Image = CType(resources.GetObject("ButtonSpecHeaderGroup4.Image"), System.Drawing.Image)
        Me.ButtonSpecHeaderGroup4.UniqueName = "804125304DEB4171678D0269417FEF1E"
        '
        'hbtnSlot5
        '
        Me.hbtnSlot5.Type = ComponentFactory.Krypton.Toolkit.PaletteButtonSpecStyle.RibbonExpand
        Me.hbtnSlot5.UniqueName = "896D7C2671D34ABCAE93091E44AF04D8"
        '
        'myGoldHeadico
        '
        Me.myGoldHeadico.Edge = ComponentFactory.Krypton.Toolkit.PaletteRelativeEdgeAlign.Near
        Me.myGoldHeadico.Image = CType(resources.GetObject("myGoldHeadico.Image"), System.Drawing.Image)
        Me.myGoldHeadico.UniqueName = "C7DEF0ABD7BC400794AD84381453E9D4"
        '
        'KryptonGroupBox7
        '
        Me.KryptonGroupBox7.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox7.Location = New System.Drawing.Point(11, 9)
        Me.KryptonGroupBox7.Name = "KryptonGroupBox7"
        '
        'KryptonGroupBox7.Panel
        '
        Me.KryptonGroupBox7.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroupBox7.Size = New System.Drawing.Size(246, 130)
        Me.KryptonGroupBox7.StateCommon.Back.Color1 = System.Drawing.Color.White
        Me.KryptonGroupBox7.TabIndex = 26
        Me.KryptonGroupBox7.Text = "Svátky a narozeniny"
        Me.KryptonGroupBox7.Values.Heading = "Svátky a narozeniny"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(-2, 3)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(245, 100)
        Me.KryptonLabel16.TabIndex = 3
        Me.KryptonLabel16.Values.Text = "Uložené svátky a narozeniny se zobrazují" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "přímo v hlavním okně programu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Na očích má" & _
            "te vždy jméno osoby, blížící se" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "k svátku či narozeninám." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "T" & _
            "oto jméno vidíte i v ""Rozšíření na plochu""."
        '
        'form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ButtonSpecs.AddRange(New ComponentFactory.Krypton.Toolkit.ButtonSpecAny() {Me.myGoldHeadico})
        Me.ClientSize = New System.Drawing.Size(865, 562)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(900, 600)
        Me.MinimumSize = New System.Drawing.Size(881, 600)
        Me.Name = "form2"
        Me.ShowIcon = False
        Me.Text = "Gold! RemindBoard 2: Možnosti programu"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.bgSlot1.Panel.ResumeLayout(False)
        CType(Me.bgSlot1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot1.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.PerformLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.gbOnlineAktivace.Panel.ResumeLayout(False)
        Me.gbOnlineAktivace.Panel.PerformLayout()
        CType(Me.gbOnlineAktivace, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbOnlineAktivace.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot2.Panel.ResumeLayout(False)
        CType(Me.bgSlot2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot2.ResumeLayout(False)
        Me.KryptonGroupBox3.Panel.ResumeLayout(False)
        Me.KryptonGroupBox3.Panel.PerformLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.ResumeLayout(False)
        Me.KryptonGroupBox2.Panel.ResumeLayout(False)
        Me.KryptonGroupBox2.Panel.PerformLayout()
        CType(Me.KryptonGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox2.ResumeLayout(False)
        Me.bgSlot3.Panel.ResumeLayout(False)
        CType(Me.bgSlot3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot3.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        Me.KryptonGroupBox5.Panel.ResumeLayout(False)
        CType(Me.KryptonGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox5.ResumeLayout(False)
        Me.KryptonGroupBox4.Panel.ResumeLayout(False)
        Me.KryptonGroupBox4.Panel.PerformLayout()
        CType(Me.KryptonGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox4.ResumeLayout(False)
        CType(Me.KryptonComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bgSlot4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot4.ResumeLayout(False)
        CType(Me.bgSlot5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.bgSlot5.ResumeLayout(False)
        Me.KryptonGroupBox7.Panel.ResumeLayout(False)
        Me.KryptonGroupBox7.Panel.PerformLayout()
        CType(Me.KryptonGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents myGoldHeadico As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bgSlot1 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents tempTrans1 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnSlot1 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents bgSlot2 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents HbtnAktualizovat As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup1 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnSlot2 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents bgSlot3 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents HbtnAktivaceOnline As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup2 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnSlot3 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Private WithEvents bgSlot4 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents HbtnUložit As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup3 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnSlot4 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Private WithEvents bgSlot5 As ComponentFactory.Krypton.Toolkit.KryptonHeaderGroup
    Friend WithEvents ButtonSpecHeaderGroup4 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents hbtnSlot5 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents chStartup As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbOnTask As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents tbPrůhlednost As ComponentFactory.Krypton.Toolkit.KryptonTrackBar
    Friend WithEvents chbOnTop As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents gbOnlineAktivace As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnAktOnline As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroupBox1 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents HbtnUložitRozšíření As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroupBox2 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroupBox3 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents rbIko1 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbIko4 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbIko3 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbIko2 As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents ButtonSpecHeaderGroup5 As ComponentFactory.Krypton.Toolkit.ButtonSpecHeaderGroup
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chbOddělovač As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents tbJméno As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lbSvátky As ComponentFactory.Krypton.Toolkit.KryptonListBox
    Friend WithEvents tbDate As ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker
    Friend WithEvents KryptonGroupBox4 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonComboBox1 As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ButtonSpecAny1 As ComponentFactory.Krypton.Toolkit.ButtonSpecAny
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents rbOst As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbSva As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents rbNar As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonButton2 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonGroupBox6 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroupBox5 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents chbRozšířeníUAC As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonGroupBox7 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
