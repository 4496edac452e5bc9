Partial Class Form2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.mIDt = New System.Windows.Forms.TextBox
        Me.mname = New System.Windows.Forms.TextBox
        Me.mform = New System.Windows.Forms.TextBox
        Me.mterm = New System.Windows.Forms.TextBox
        Me.mtb = New System.Windows.Forms.TextBox
        Me.etb = New System.Windows.Forms.TextBox
        Me.ktb = New System.Windows.Forms.TextBox
        Me.ctb = New System.Windows.Forms.TextBox
        Me.btb = New System.Windows.Forms.TextBox
        Me.ptb = New System.Windows.Forms.TextBox
        Me.gtb = New System.Windows.Forms.TextBox
        Me.htb = New System.Windows.Forms.TextBox
        Me.rtb = New System.Windows.Forms.TextBox
        Me.stb = New System.Windows.Forms.TextBox
        Me.atb = New System.Windows.Forms.TextBox
        Me.mtd = New System.Windows.Forms.TextBox
        Me.etd = New System.Windows.Forms.TextBox
        Me.ktd = New System.Windows.Forms.TextBox
        Me.ctd = New System.Windows.Forms.TextBox
        Me.btd = New System.Windows.Forms.TextBox
        Me.ptd = New System.Windows.Forms.TextBox
        Me.gtd = New System.Windows.Forms.TextBox
        Me.htd = New System.Windows.Forms.TextBox
        Me.rtd = New System.Windows.Forms.TextBox
        Me.std = New System.Windows.Forms.TextBox
        Me.atd = New System.Windows.Forms.TextBox
        Me.mtc = New System.Windows.Forms.TextBox
        Me.etc = New System.Windows.Forms.TextBox
        Me.ktc = New System.Windows.Forms.TextBox
        Me.ctc = New System.Windows.Forms.TextBox
        Me.btc = New System.Windows.Forms.TextBox
        Me.ptc = New System.Windows.Forms.TextBox
        Me.gtc = New System.Windows.Forms.TextBox
        Me.htc = New System.Windows.Forms.TextBox
        Me.rtc = New System.Windows.Forms.TextBox
        Me.stc = New System.Windows.Forms.TextBox
        Me.atc = New System.Windows.Forms.TextBox
        Me.ButtoSAVE = New System.Windows.Forms.Button
        Me.Butclose = New System.Windows.Forms.Button
        Me.q2 = New System.Windows.Forms.TextBox
        Me.q3 = New System.Windows.Forms.TextBox
        Me.q4 = New System.Windows.Forms.TextBox
        Me.Tyrs = New System.Windows.Forms.TextBox
        Me.Tfro = New System.Windows.Forms.TextBox
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ComboB1 = New System.Windows.Forms.ComboBox
        Me.Database2DataSet1 = New SchoolApp.Database2DataSet1
        Me.MentsaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MentsaTableAdapter = New SchoolApp.Database2DataSet1TableAdapters.mentsaTableAdapter
        Me.TableAdapterManager = New SchoolApp.Database2DataSet1TableAdapters.TableAdapterManager
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Tex12 = New System.Windows.Forms.TextBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Tex11 = New System.Windows.Forms.TextBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Tex10 = New System.Windows.Forms.TextBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.Tex8 = New System.Windows.Forms.TextBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.Tex1 = New System.Windows.Forms.TextBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.Tex2 = New System.Windows.Forms.TextBox
        Me.Tex3 = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Tex6 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Tex4 = New System.Windows.Forms.TextBox
        Me.Tex5 = New System.Windows.Forms.TextBox
        Me.Tex9 = New System.Windows.Forms.TextBox
        Me.Tex7 = New System.Windows.Forms.TextBox
        Me.kta = New System.Windows.Forms.TextBox
        Me.eta = New System.Windows.Forms.TextBox
        Me.bta = New System.Windows.Forms.TextBox
        Me.pta = New System.Windows.Forms.TextBox
        Me.q1 = New System.Windows.Forms.TextBox
        Me.gta = New System.Windows.Forms.TextBox
        Me.hta = New System.Windows.Forms.TextBox
        Me.mta = New System.Windows.Forms.TextBox
        Me.sta = New System.Windows.Forms.TextBox
        Me.ata = New System.Windows.Forms.TextBox
        Me.cta = New System.Windows.Forms.TextBox
        Me.rta = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ex3 = New System.Windows.Forms.Label
        Me.Lco1 = New System.Windows.Forms.Label
        Me.Lco2 = New System.Windows.Forms.Label
        Me.RtpiTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Lm = New System.Windows.Forms.Label
        Me.Le = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Lk = New System.Windows.Forms.Label
        Me.Lc = New System.Windows.Forms.Label
        Me.Lb = New System.Windows.Forms.Label
        Me.Lp = New System.Windows.Forms.Label
        Me.Ljg = New System.Windows.Forms.Label
        Me.Lh = New System.Windows.Forms.Label
        Me.Lr = New System.Windows.Forms.Label
        Me.Ls = New System.Windows.Forms.Label
        Me.Lar = New System.Windows.Forms.Label
        Me.Laco = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.IdfTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Database3DataSet4 = New SchoolApp.Database3DataSet4
        Me.RemembBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemembTableAdapter = New SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter
        Me.TableAdapterManager1 = New SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager
        Me.Cave1TextBox = New System.Windows.Forms.TextBox
        Me.Cave2TextBox = New System.Windows.Forms.TextBox
        Me.Cave3TextBox = New System.Windows.Forms.TextBox
        Me.Cave4TextBox = New System.Windows.Forms.TextBox
        Me.Cave5TextBox = New System.Windows.Forms.TextBox
        Me.Cave6TextBox = New System.Windows.Forms.TextBox
        Me.CatotTextBox = New System.Windows.Forms.TextBox
        Me.EtotalTextBox = New System.Windows.Forms.TextBox
        Me.JamssTextBox = New System.Windows.Forms.TextBox
        Me.BgftTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        CType(Me.Database2DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MentsaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Database3DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemembBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mIDt
        '
        Me.mIDt.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.mIDt.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mIDt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mIDt.Location = New System.Drawing.Point(207, 8)
        Me.mIDt.Name = "mIDt"
        Me.mIDt.ReadOnly = True
        Me.mIDt.Size = New System.Drawing.Size(74, 19)
        Me.mIDt.TabIndex = 20
        '
        'mname
        '
        Me.mname.BackColor = System.Drawing.SystemColors.ControlLight
        Me.mname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mname.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.mname.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mname.Location = New System.Drawing.Point(287, 8)
        Me.mname.MaxLength = 30
        Me.mname.Name = "mname"
        Me.mname.Size = New System.Drawing.Size(152, 26)
        Me.mname.TabIndex = 21
        '
        'mform
        '
        Me.mform.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.mform.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mform.Enabled = False
        Me.mform.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mform.Location = New System.Drawing.Point(445, 8)
        Me.mform.Name = "mform"
        Me.mform.ReadOnly = True
        Me.mform.Size = New System.Drawing.Size(106, 19)
        Me.mform.TabIndex = 22
        '
        'mterm
        '
        Me.mterm.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.mterm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.mterm.Enabled = False
        Me.mterm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mterm.Location = New System.Drawing.Point(557, 8)
        Me.mterm.Name = "mterm"
        Me.mterm.ReadOnly = True
        Me.mterm.Size = New System.Drawing.Size(100, 19)
        Me.mterm.TabIndex = 23
        '
        'mtb
        '
        Me.mtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtb.Location = New System.Drawing.Point(24, 44)
        Me.mtb.Name = "mtb"
        Me.mtb.Size = New System.Drawing.Size(100, 26)
        Me.mtb.TabIndex = 24
        '
        'etb
        '
        Me.etb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etb.Location = New System.Drawing.Point(146, 44)
        Me.etb.Name = "etb"
        Me.etb.Size = New System.Drawing.Size(100, 26)
        Me.etb.TabIndex = 25
        '
        'ktb
        '
        Me.ktb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ktb.Location = New System.Drawing.Point(261, 44)
        Me.ktb.Name = "ktb"
        Me.ktb.Size = New System.Drawing.Size(100, 26)
        Me.ktb.TabIndex = 26
        '
        'ctb
        '
        Me.ctb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctb.Location = New System.Drawing.Point(374, 44)
        Me.ctb.Name = "ctb"
        Me.ctb.Size = New System.Drawing.Size(100, 26)
        Me.ctb.TabIndex = 27
        '
        'btb
        '
        Me.btb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btb.Location = New System.Drawing.Point(486, 44)
        Me.btb.Name = "btb"
        Me.btb.Size = New System.Drawing.Size(100, 26)
        Me.btb.TabIndex = 28
        '
        'ptb
        '
        Me.ptb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptb.Location = New System.Drawing.Point(602, 44)
        Me.ptb.Name = "ptb"
        Me.ptb.Size = New System.Drawing.Size(100, 26)
        Me.ptb.TabIndex = 29
        '
        'gtb
        '
        Me.gtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gtb.Location = New System.Drawing.Point(24, 142)
        Me.gtb.Name = "gtb"
        Me.gtb.Size = New System.Drawing.Size(100, 26)
        Me.gtb.TabIndex = 30
        '
        'htb
        '
        Me.htb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htb.Location = New System.Drawing.Point(145, 142)
        Me.htb.Name = "htb"
        Me.htb.Size = New System.Drawing.Size(100, 26)
        Me.htb.TabIndex = 31
        '
        'rtb
        '
        Me.rtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtb.Location = New System.Drawing.Point(261, 142)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(100, 26)
        Me.rtb.TabIndex = 32
        '
        'stb
        '
        Me.stb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stb.Location = New System.Drawing.Point(374, 142)
        Me.stb.Name = "stb"
        Me.stb.Size = New System.Drawing.Size(100, 26)
        Me.stb.TabIndex = 33
        '
        'atb
        '
        Me.atb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.atb.Location = New System.Drawing.Point(485, 142)
        Me.atb.Name = "atb"
        Me.atb.Size = New System.Drawing.Size(100, 26)
        Me.atb.TabIndex = 34
        '
        'mtd
        '
        Me.mtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtd.Location = New System.Drawing.Point(24, 44)
        Me.mtd.Name = "mtd"
        Me.mtd.Size = New System.Drawing.Size(100, 26)
        Me.mtd.TabIndex = 35
        '
        'etd
        '
        Me.etd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etd.Location = New System.Drawing.Point(145, 44)
        Me.etd.Name = "etd"
        Me.etd.Size = New System.Drawing.Size(100, 26)
        Me.etd.TabIndex = 36
        '
        'ktd
        '
        Me.ktd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ktd.Location = New System.Drawing.Point(261, 44)
        Me.ktd.Name = "ktd"
        Me.ktd.Size = New System.Drawing.Size(100, 26)
        Me.ktd.TabIndex = 37
        '
        'ctd
        '
        Me.ctd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctd.Location = New System.Drawing.Point(373, 44)
        Me.ctd.Name = "ctd"
        Me.ctd.Size = New System.Drawing.Size(100, 26)
        Me.ctd.TabIndex = 38
        '
        'btd
        '
        Me.btd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btd.Location = New System.Drawing.Point(486, 44)
        Me.btd.Name = "btd"
        Me.btd.Size = New System.Drawing.Size(100, 26)
        Me.btd.TabIndex = 39
        '
        'ptd
        '
        Me.ptd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptd.Location = New System.Drawing.Point(602, 44)
        Me.ptd.Name = "ptd"
        Me.ptd.Size = New System.Drawing.Size(100, 26)
        Me.ptd.TabIndex = 40
        '
        'gtd
        '
        Me.gtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gtd.Location = New System.Drawing.Point(24, 142)
        Me.gtd.Name = "gtd"
        Me.gtd.Size = New System.Drawing.Size(100, 26)
        Me.gtd.TabIndex = 41
        '
        'htd
        '
        Me.htd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htd.Location = New System.Drawing.Point(146, 142)
        Me.htd.Name = "htd"
        Me.htd.Size = New System.Drawing.Size(100, 26)
        Me.htd.TabIndex = 42
        '
        'rtd
        '
        Me.rtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtd.Location = New System.Drawing.Point(260, 142)
        Me.rtd.Name = "rtd"
        Me.rtd.Size = New System.Drawing.Size(100, 26)
        Me.rtd.TabIndex = 43
        '
        'std
        '
        Me.std.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.std.Location = New System.Drawing.Point(374, 142)
        Me.std.Name = "std"
        Me.std.Size = New System.Drawing.Size(100, 26)
        Me.std.TabIndex = 44
        '
        'atd
        '
        Me.atd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.atd.Location = New System.Drawing.Point(486, 142)
        Me.atd.Name = "atd"
        Me.atd.Size = New System.Drawing.Size(100, 26)
        Me.atd.TabIndex = 45
        '
        'mtc
        '
        Me.mtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtc.Location = New System.Drawing.Point(24, 44)
        Me.mtc.Name = "mtc"
        Me.mtc.Size = New System.Drawing.Size(100, 26)
        Me.mtc.TabIndex = 79
        '
        'etc
        '
        Me.etc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.etc.Location = New System.Drawing.Point(145, 44)
        Me.etc.Name = "etc"
        Me.etc.Size = New System.Drawing.Size(100, 26)
        Me.etc.TabIndex = 80
        '
        'ktc
        '
        Me.ktc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ktc.Location = New System.Drawing.Point(261, 44)
        Me.ktc.Name = "ktc"
        Me.ktc.Size = New System.Drawing.Size(100, 26)
        Me.ktc.TabIndex = 81
        '
        'ctc
        '
        Me.ctc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ctc.Location = New System.Drawing.Point(374, 44)
        Me.ctc.Name = "ctc"
        Me.ctc.Size = New System.Drawing.Size(100, 26)
        Me.ctc.TabIndex = 82
        '
        'btc
        '
        Me.btc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btc.Location = New System.Drawing.Point(486, 44)
        Me.btc.Name = "btc"
        Me.btc.Size = New System.Drawing.Size(100, 26)
        Me.btc.TabIndex = 83
        '
        'ptc
        '
        Me.ptc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ptc.Location = New System.Drawing.Point(602, 44)
        Me.ptc.Name = "ptc"
        Me.ptc.Size = New System.Drawing.Size(100, 26)
        Me.ptc.TabIndex = 84
        '
        'gtc
        '
        Me.gtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gtc.Location = New System.Drawing.Point(25, 142)
        Me.gtc.Name = "gtc"
        Me.gtc.Size = New System.Drawing.Size(100, 26)
        Me.gtc.TabIndex = 85
        '
        'htc
        '
        Me.htc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.htc.Location = New System.Drawing.Point(146, 142)
        Me.htc.Name = "htc"
        Me.htc.Size = New System.Drawing.Size(100, 26)
        Me.htc.TabIndex = 86
        '
        'rtc
        '
        Me.rtc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtc.Location = New System.Drawing.Point(261, 142)
        Me.rtc.Name = "rtc"
        Me.rtc.Size = New System.Drawing.Size(100, 26)
        Me.rtc.TabIndex = 87
        '
        'stc
        '
        Me.stc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stc.Location = New System.Drawing.Point(374, 142)
        Me.stc.Name = "stc"
        Me.stc.Size = New System.Drawing.Size(100, 26)
        Me.stc.TabIndex = 88
        '
        'atc
        '
        Me.atc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.atc.Location = New System.Drawing.Point(486, 142)
        Me.atc.Name = "atc"
        Me.atc.Size = New System.Drawing.Size(100, 26)
        Me.atc.TabIndex = 89
        '
        'ButtoSAVE
        '
        Me.ButtoSAVE.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.ButtoSAVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtoSAVE.Font = New System.Drawing.Font("Engravers MT", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtoSAVE.Location = New System.Drawing.Point(747, 251)
        Me.ButtoSAVE.Name = "ButtoSAVE"
        Me.ButtoSAVE.Size = New System.Drawing.Size(75, 23)
        Me.ButtoSAVE.TabIndex = 116
        Me.ButtoSAVE.Text = "SAVE"
        Me.ButtoSAVE.UseVisualStyleBackColor = False
        '
        'Butclose
        '
        Me.Butclose.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Butclose.Location = New System.Drawing.Point(747, 310)
        Me.Butclose.Name = "Butclose"
        Me.Butclose.Size = New System.Drawing.Size(75, 23)
        Me.Butclose.TabIndex = 136
        Me.Butclose.Text = "CANCEL"
        Me.Butclose.UseVisualStyleBackColor = False
        '
        'q2
        '
        Me.q2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q2.Location = New System.Drawing.Point(602, 142)
        Me.q2.MaxLength = 3
        Me.q2.Name = "q2"
        Me.q2.Size = New System.Drawing.Size(100, 26)
        Me.q2.TabIndex = 174
        '
        'q3
        '
        Me.q3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q3.Location = New System.Drawing.Point(603, 142)
        Me.q3.MaxLength = 3
        Me.q3.Name = "q3"
        Me.q3.Size = New System.Drawing.Size(100, 26)
        Me.q3.TabIndex = 175
        '
        'q4
        '
        Me.q4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q4.Location = New System.Drawing.Point(603, 142)
        Me.q4.MaxLength = 3
        Me.q4.Name = "q4"
        Me.q4.Size = New System.Drawing.Size(100, 26)
        Me.q4.TabIndex = 176
        '
        'Tyrs
        '
        Me.Tyrs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Tyrs.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tyrs.Enabled = False
        Me.Tyrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tyrs.Location = New System.Drawing.Point(129, 8)
        Me.Tyrs.Name = "Tyrs"
        Me.Tyrs.ReadOnly = True
        Me.Tyrs.Size = New System.Drawing.Size(72, 19)
        Me.Tyrs.TabIndex = 183
        '
        'Tfro
        '
        Me.Tfro.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tfro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tfro.Location = New System.Drawing.Point(567, 8)
        Me.Tfro.Name = "Tfro"
        Me.Tfro.ReadOnly = True
        Me.Tfro.Size = New System.Drawing.Size(46, 14)
        Me.Tfro.TabIndex = 184
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(523, 76)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton6.TabIndex = 216
        Me.RadioButton6.Text = "Stream6"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(523, 50)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton5.TabIndex = 215
        Me.RadioButton5.Text = "Stream5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(427, 76)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton4.TabIndex = 214
        Me.RadioButton4.Text = "Stream4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(427, 50)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton3.TabIndex = 213
        Me.RadioButton3.Text = "Stream3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(335, 76)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton2.TabIndex = 212
        Me.RadioButton2.Text = "Stream2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(335, 50)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(76, 20)
        Me.RadioButton1.TabIndex = 211
        Me.RadioButton1.Text = "Stream1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ComboB1
        '
        Me.ComboB1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboB1.FormattingEnabled = True
        Me.ComboB1.Items.AddRange(New Object() {"F1", "F2", "F3", "F4", "F5", "F6"})
        Me.ComboB1.Location = New System.Drawing.Point(207, 59)
        Me.ComboB1.Name = "ComboB1"
        Me.ComboB1.Size = New System.Drawing.Size(100, 28)
        Me.ComboB1.TabIndex = 217
        Me.ComboB1.Text = "CHANGE"
        '
        'Database2DataSet1
        '
        Me.Database2DataSet1.DataSetName = "Database2DataSet1"
        Me.Database2DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MentsaBindingSource
        '
        Me.MentsaBindingSource.DataMember = "mentsa"
        Me.MentsaBindingSource.DataSource = Me.Database2DataSet1
        '
        'MentsaTableAdapter
        '
        Me.MentsaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.mentsaTableAdapter = Me.MentsaTableAdapter
        Me.TableAdapterManager.UpdateOrder = SchoolApp.Database2DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Photo"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.Tex12)
        Me.GroupBox2.Controls.Add(Me.CheckBox12)
        Me.GroupBox2.Controls.Add(Me.CheckBox11)
        Me.GroupBox2.Controls.Add(Me.Tex11)
        Me.GroupBox2.Controls.Add(Me.CheckBox10)
        Me.GroupBox2.Controls.Add(Me.CheckBox9)
        Me.GroupBox2.Controls.Add(Me.Tex10)
        Me.GroupBox2.Controls.Add(Me.CheckBox8)
        Me.GroupBox2.Controls.Add(Me.CheckBox7)
        Me.GroupBox2.Controls.Add(Me.Tex8)
        Me.GroupBox2.Controls.Add(Me.CheckBox6)
        Me.GroupBox2.Controls.Add(Me.CheckBox5)
        Me.GroupBox2.Controls.Add(Me.Tex1)
        Me.GroupBox2.Controls.Add(Me.CheckBox4)
        Me.GroupBox2.Controls.Add(Me.CheckBox3)
        Me.GroupBox2.Controls.Add(Me.Tex2)
        Me.GroupBox2.Controls.Add(Me.Tex3)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Tex6)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.q2)
        Me.GroupBox2.Controls.Add(Me.Tex4)
        Me.GroupBox2.Controls.Add(Me.atb)
        Me.GroupBox2.Controls.Add(Me.stb)
        Me.GroupBox2.Controls.Add(Me.Tex5)
        Me.GroupBox2.Controls.Add(Me.htc)
        Me.GroupBox2.Controls.Add(Me.mtc)
        Me.GroupBox2.Controls.Add(Me.Tex9)
        Me.GroupBox2.Controls.Add(Me.etc)
        Me.GroupBox2.Controls.Add(Me.ktc)
        Me.GroupBox2.Controls.Add(Me.Tex7)
        Me.GroupBox2.Controls.Add(Me.ptb)
        Me.GroupBox2.Controls.Add(Me.ctc)
        Me.GroupBox2.Controls.Add(Me.q4)
        Me.GroupBox2.Controls.Add(Me.atd)
        Me.GroupBox2.Controls.Add(Me.std)
        Me.GroupBox2.Controls.Add(Me.ptd)
        Me.GroupBox2.Controls.Add(Me.btd)
        Me.GroupBox2.Controls.Add(Me.rtd)
        Me.GroupBox2.Controls.Add(Me.htd)
        Me.GroupBox2.Controls.Add(Me.gtd)
        Me.GroupBox2.Controls.Add(Me.ctd)
        Me.GroupBox2.Controls.Add(Me.ktd)
        Me.GroupBox2.Controls.Add(Me.etd)
        Me.GroupBox2.Controls.Add(Me.mtd)
        Me.GroupBox2.Controls.Add(Me.q3)
        Me.GroupBox2.Controls.Add(Me.rtb)
        Me.GroupBox2.Controls.Add(Me.atc)
        Me.GroupBox2.Controls.Add(Me.btc)
        Me.GroupBox2.Controls.Add(Me.stc)
        Me.GroupBox2.Controls.Add(Me.btb)
        Me.GroupBox2.Controls.Add(Me.rtc)
        Me.GroupBox2.Controls.Add(Me.ptc)
        Me.GroupBox2.Controls.Add(Me.ctb)
        Me.GroupBox2.Controls.Add(Me.gtc)
        Me.GroupBox2.Controls.Add(Me.ktb)
        Me.GroupBox2.Controls.Add(Me.htb)
        Me.GroupBox2.Controls.Add(Me.etb)
        Me.GroupBox2.Controls.Add(Me.gtb)
        Me.GroupBox2.Controls.Add(Me.mtb)
        Me.GroupBox2.Controls.Add(Me.kta)
        Me.GroupBox2.Controls.Add(Me.eta)
        Me.GroupBox2.Controls.Add(Me.bta)
        Me.GroupBox2.Controls.Add(Me.pta)
        Me.GroupBox2.Controls.Add(Me.q1)
        Me.GroupBox2.Controls.Add(Me.gta)
        Me.GroupBox2.Controls.Add(Me.hta)
        Me.GroupBox2.Controls.Add(Me.mta)
        Me.GroupBox2.Controls.Add(Me.sta)
        Me.GroupBox2.Controls.Add(Me.ata)
        Me.GroupBox2.Controls.Add(Me.cta)
        Me.GroupBox2.Controls.Add(Me.rta)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 130)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(729, 211)
        Me.GroupBox2.TabIndex = 272
        Me.GroupBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 21)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(706, 170)
        Me.GroupBox1.TabIndex = 327
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(283, 55)
        Me.TextBox3.MaxLength = 25
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(80, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(515, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ENTER LOGIN PASSWORD TO CHANGE ADM NO. ; THE ADMISSION NUMBER SHOULD BE UNIQUE"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(392, 90)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "CANCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(214, 90)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Tex12
        '
        Me.Tex12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex12.Location = New System.Drawing.Point(602, 142)
        Me.Tex12.MaxLength = 3
        Me.Tex12.Name = "Tex12"
        Me.Tex12.Size = New System.Drawing.Size(100, 26)
        Me.Tex12.TabIndex = 217
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(603, 174)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox12.TabIndex = 205
        Me.CheckBox12.Text = "Computer"
        Me.CheckBox12.UseVisualStyleBackColor = True
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.Location = New System.Drawing.Point(486, 174)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(76, 17)
        Me.CheckBox11.TabIndex = 204
        Me.CheckBox11.Text = "Agriculture"
        Me.CheckBox11.UseVisualStyleBackColor = True
        '
        'Tex11
        '
        Me.Tex11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex11.Location = New System.Drawing.Point(485, 142)
        Me.Tex11.MaxLength = 3
        Me.Tex11.Name = "Tex11"
        Me.Tex11.Size = New System.Drawing.Size(100, 26)
        Me.Tex11.TabIndex = 208
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(376, 175)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox10.TabIndex = 203
        Me.CheckBox10.Text = "Business"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Location = New System.Drawing.Point(260, 174)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(64, 17)
        Me.CheckBox9.TabIndex = 202
        Me.CheckBox9.Text = "Religion"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'Tex10
        '
        Me.Tex10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex10.Location = New System.Drawing.Point(374, 142)
        Me.Tex10.MaxLength = 3
        Me.Tex10.Name = "Tex10"
        Me.Tex10.Size = New System.Drawing.Size(100, 26)
        Me.Tex10.TabIndex = 207
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(148, 174)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(58, 17)
        Me.CheckBox8.TabIndex = 201
        Me.CheckBox8.Text = "History"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(25, 174)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(78, 17)
        Me.CheckBox7.TabIndex = 200
        Me.CheckBox7.Text = "Geography"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'Tex8
        '
        Me.Tex8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex8.Location = New System.Drawing.Point(146, 142)
        Me.Tex8.MaxLength = 3
        Me.Tex8.Name = "Tex8"
        Me.Tex8.Size = New System.Drawing.Size(100, 26)
        Me.Tex8.TabIndex = 216
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Location = New System.Drawing.Point(602, 21)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(62, 17)
        Me.CheckBox6.TabIndex = 199
        Me.CheckBox6.Text = "Physics"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(485, 21)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox5.TabIndex = 198
        Me.CheckBox5.Text = "Biology"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Tex1
        '
        Me.Tex1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex1.Location = New System.Drawing.Point(24, 44)
        Me.Tex1.MaxLength = 3
        Me.Tex1.Name = "Tex1"
        Me.Tex1.Size = New System.Drawing.Size(100, 26)
        Me.Tex1.TabIndex = 212
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(375, 21)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox4.TabIndex = 197
        Me.CheckBox4.Text = "Chemistry"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(261, 21)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox3.TabIndex = 196
        Me.CheckBox3.Text = "Kiswahili"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Tex2
        '
        Me.Tex2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex2.Location = New System.Drawing.Point(145, 44)
        Me.Tex2.MaxLength = 3
        Me.Tex2.Name = "Tex2"
        Me.Tex2.Size = New System.Drawing.Size(100, 26)
        Me.Tex2.TabIndex = 213
        '
        'Tex3
        '
        Me.Tex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex3.Location = New System.Drawing.Point(261, 44)
        Me.Tex3.MaxLength = 3
        Me.Tex3.Name = "Tex3"
        Me.Tex3.Size = New System.Drawing.Size(100, 26)
        Me.Tex3.TabIndex = 214
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(148, 21)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(60, 17)
        Me.CheckBox2.TabIndex = 195
        Me.CheckBox2.Text = "English"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(25, 21)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(55, 17)
        Me.CheckBox1.TabIndex = 194
        Me.CheckBox1.Text = "Maths"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Tex6
        '
        Me.Tex6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex6.Location = New System.Drawing.Point(602, 44)
        Me.Tex6.MaxLength = 3
        Me.Tex6.Name = "Tex6"
        Me.Tex6.Size = New System.Drawing.Size(100, 26)
        Me.Tex6.TabIndex = 206
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(70, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(577, 13)
        Me.Label6.TabIndex = 192
        Me.Label6.Text = "==============================================================================================="
        '
        'Tex4
        '
        Me.Tex4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex4.Location = New System.Drawing.Point(374, 44)
        Me.Tex4.MaxLength = 3
        Me.Tex4.Name = "Tex4"
        Me.Tex4.Size = New System.Drawing.Size(100, 26)
        Me.Tex4.TabIndex = 215
        '
        'Tex5
        '
        Me.Tex5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex5.Location = New System.Drawing.Point(486, 44)
        Me.Tex5.MaxLength = 3
        Me.Tex5.Name = "Tex5"
        Me.Tex5.Size = New System.Drawing.Size(100, 26)
        Me.Tex5.TabIndex = 209
        '
        'Tex9
        '
        Me.Tex9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex9.Location = New System.Drawing.Point(260, 142)
        Me.Tex9.MaxLength = 3
        Me.Tex9.Name = "Tex9"
        Me.Tex9.Size = New System.Drawing.Size(100, 26)
        Me.Tex9.TabIndex = 211
        '
        'Tex7
        '
        Me.Tex7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tex7.Location = New System.Drawing.Point(24, 142)
        Me.Tex7.MaxLength = 3
        Me.Tex7.Name = "Tex7"
        Me.Tex7.Size = New System.Drawing.Size(100, 26)
        Me.Tex7.TabIndex = 210
        '
        'kta
        '
        Me.kta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.kta.Location = New System.Drawing.Point(261, 44)
        Me.kta.Name = "kta"
        Me.kta.Size = New System.Drawing.Size(100, 26)
        Me.kta.TabIndex = 92
        '
        'eta
        '
        Me.eta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.eta.Location = New System.Drawing.Point(146, 44)
        Me.eta.Name = "eta"
        Me.eta.Size = New System.Drawing.Size(100, 26)
        Me.eta.TabIndex = 91
        '
        'bta
        '
        Me.bta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bta.Location = New System.Drawing.Point(486, 44)
        Me.bta.Name = "bta"
        Me.bta.Size = New System.Drawing.Size(100, 26)
        Me.bta.TabIndex = 93
        '
        'pta
        '
        Me.pta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pta.Location = New System.Drawing.Point(603, 44)
        Me.pta.Name = "pta"
        Me.pta.Size = New System.Drawing.Size(100, 26)
        Me.pta.TabIndex = 94
        '
        'q1
        '
        Me.q1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.q1.Location = New System.Drawing.Point(602, 142)
        Me.q1.MaxLength = 3
        Me.q1.Name = "q1"
        Me.q1.Size = New System.Drawing.Size(100, 26)
        Me.q1.TabIndex = 173
        '
        'gta
        '
        Me.gta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gta.Location = New System.Drawing.Point(24, 142)
        Me.gta.Name = "gta"
        Me.gta.Size = New System.Drawing.Size(100, 26)
        Me.gta.TabIndex = 95
        '
        'hta
        '
        Me.hta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hta.Location = New System.Drawing.Point(145, 142)
        Me.hta.Name = "hta"
        Me.hta.Size = New System.Drawing.Size(100, 26)
        Me.hta.TabIndex = 96
        '
        'mta
        '
        Me.mta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mta.Location = New System.Drawing.Point(25, 44)
        Me.mta.Name = "mta"
        Me.mta.Size = New System.Drawing.Size(100, 26)
        Me.mta.TabIndex = 90
        '
        'sta
        '
        Me.sta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sta.Location = New System.Drawing.Point(373, 142)
        Me.sta.Name = "sta"
        Me.sta.Size = New System.Drawing.Size(100, 26)
        Me.sta.TabIndex = 97
        '
        'ata
        '
        Me.ata.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ata.Location = New System.Drawing.Point(485, 142)
        Me.ata.Name = "ata"
        Me.ata.Size = New System.Drawing.Size(100, 26)
        Me.ata.TabIndex = 98
        '
        'cta
        '
        Me.cta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cta.Location = New System.Drawing.Point(374, 44)
        Me.cta.Name = "cta"
        Me.cta.Size = New System.Drawing.Size(100, 26)
        Me.cta.TabIndex = 100
        '
        'rta
        '
        Me.rta.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rta.Location = New System.Drawing.Point(260, 142)
        Me.rta.Name = "rta"
        Me.rta.Size = New System.Drawing.Size(100, 26)
        Me.rta.TabIndex = 99
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(750, 153)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 18)
        Me.Label32.TabIndex = 184
        Me.Label32.Text = "Out of:"
        '
        'ex3
        '
        Me.ex3.AutoSize = True
        Me.ex3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ex3.Location = New System.Drawing.Point(361, 103)
        Me.ex3.Name = "ex3"
        Me.ex3.Size = New System.Drawing.Size(64, 24)
        Me.ex3.TabIndex = 11
        Me.ex3.Text = "Exam "
        '
        'Lco1
        '
        Me.Lco1.AutoSize = True
        Me.Lco1.Location = New System.Drawing.Point(747, 50)
        Me.Lco1.Name = "Lco1"
        Me.Lco1.Size = New System.Drawing.Size(39, 13)
        Me.Lco1.TabIndex = 280
        Me.Lco1.Text = "Label8"
        '
        'Lco2
        '
        Me.Lco2.AutoSize = True
        Me.Lco2.Location = New System.Drawing.Point(755, 21)
        Me.Lco2.Name = "Lco2"
        Me.Lco2.Size = New System.Drawing.Size(45, 13)
        Me.Lco2.TabIndex = 281
        Me.Lco2.Text = "Label50"
        '
        'RtpiTextBox
        '
        Me.RtpiTextBox.Location = New System.Drawing.Point(750, 36)
        Me.RtpiTextBox.Name = "RtpiTextBox"
        Me.RtpiTextBox.Size = New System.Drawing.Size(65, 20)
        Me.RtpiTextBox.TabIndex = 287
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(744, 139)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 206
        '
        'Lm
        '
        Me.Lm.AutoSize = True
        Me.Lm.Location = New System.Drawing.Point(744, 34)
        Me.Lm.Name = "Lm"
        Me.Lm.Size = New System.Drawing.Size(21, 13)
        Me.Lm.TabIndex = 290
        Me.Lm.Text = "Lm"
        '
        'Le
        '
        Me.Le.AutoSize = True
        Me.Le.Location = New System.Drawing.Point(777, 34)
        Me.Le.Name = "Le"
        Me.Le.Size = New System.Drawing.Size(19, 13)
        Me.Le.TabIndex = 291
        Me.Le.Text = "Le"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(750, 174)
        Me.TextBox1.MaxLength = 3
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 26)
        Me.TextBox1.TabIndex = 292
        Me.TextBox1.Text = "100"
        '
        'Lk
        '
        Me.Lk.AutoSize = True
        Me.Lk.Location = New System.Drawing.Point(755, 55)
        Me.Lk.Name = "Lk"
        Me.Lk.Size = New System.Drawing.Size(19, 13)
        Me.Lk.TabIndex = 293
        Me.Lk.Text = "Lk"
        '
        'Lc
        '
        Me.Lc.AutoSize = True
        Me.Lc.Location = New System.Drawing.Point(747, 29)
        Me.Lc.Name = "Lc"
        Me.Lc.Size = New System.Drawing.Size(19, 13)
        Me.Lc.TabIndex = 294
        Me.Lc.Text = "Lc"
        '
        'Lb
        '
        Me.Lb.AutoSize = True
        Me.Lb.Location = New System.Drawing.Point(752, 53)
        Me.Lb.Name = "Lb"
        Me.Lb.Size = New System.Drawing.Size(19, 13)
        Me.Lb.TabIndex = 295
        Me.Lb.Text = "Lb"
        '
        'Lp
        '
        Me.Lp.AutoSize = True
        Me.Lp.Location = New System.Drawing.Point(761, 34)
        Me.Lp.Name = "Lp"
        Me.Lp.Size = New System.Drawing.Size(19, 13)
        Me.Lp.TabIndex = 296
        Me.Lp.Text = "Lp"
        '
        'Ljg
        '
        Me.Ljg.AutoSize = True
        Me.Ljg.Location = New System.Drawing.Point(767, 42)
        Me.Ljg.Name = "Ljg"
        Me.Ljg.Size = New System.Drawing.Size(19, 13)
        Me.Ljg.TabIndex = 297
        Me.Ljg.Text = "Lg"
        '
        'Lh
        '
        Me.Lh.AutoSize = True
        Me.Lh.Location = New System.Drawing.Point(761, 29)
        Me.Lh.Name = "Lh"
        Me.Lh.Size = New System.Drawing.Size(19, 13)
        Me.Lh.TabIndex = 298
        Me.Lh.Text = "Lh"
        '
        'Lr
        '
        Me.Lr.AutoSize = True
        Me.Lr.Location = New System.Drawing.Point(755, 34)
        Me.Lr.Name = "Lr"
        Me.Lr.Size = New System.Drawing.Size(16, 13)
        Me.Lr.TabIndex = 299
        Me.Lr.Text = "Lr"
        '
        'Ls
        '
        Me.Ls.AutoSize = True
        Me.Ls.Location = New System.Drawing.Point(771, 34)
        Me.Ls.Name = "Ls"
        Me.Ls.Size = New System.Drawing.Size(18, 13)
        Me.Ls.TabIndex = 300
        Me.Ls.Text = "Ls"
        '
        'Lar
        '
        Me.Lar.AutoSize = True
        Me.Lar.Location = New System.Drawing.Point(752, 29)
        Me.Lar.Name = "Lar"
        Me.Lar.Size = New System.Drawing.Size(19, 13)
        Me.Lar.TabIndex = 301
        Me.Lar.Text = "La"
        '
        'Laco
        '
        Me.Laco.AutoSize = True
        Me.Laco.Location = New System.Drawing.Point(747, 48)
        Me.Laco.Name = "Laco"
        Me.Laco.Size = New System.Drawing.Size(33, 13)
        Me.Laco.TabIndex = 302
        Me.Laco.Text = "Lcom"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1ST OPTION", "2ND OPTION", "3RD OPTION"})
        Me.ComboBox1.Location = New System.Drawing.Point(615, 59)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 28)
        Me.ComboBox1.TabIndex = 303
        Me.ComboBox1.Text = "OPTIONS"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(625, 64)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(61, 20)
        Me.TextBox2.TabIndex = 304
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.Location = New System.Drawing.Point(244, 67)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton7.TabIndex = 305
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'IdfTextBox
        '
        Me.IdfTextBox.Location = New System.Drawing.Point(738, 45)
        Me.IdfTextBox.Name = "IdfTextBox"
        Me.IdfTextBox.Size = New System.Drawing.Size(65, 20)
        Me.IdfTextBox.TabIndex = 283
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(721, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(111, 100)
        Me.Panel1.TabIndex = 306
        '
        'Database3DataSet4
        '
        Me.Database3DataSet4.DataSetName = "Database3DataSet4"
        Me.Database3DataSet4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RemembBindingSource
        '
        Me.RemembBindingSource.DataMember = "rememb"
        Me.RemembBindingSource.DataSource = Me.Database3DataSet4
        '
        'RemembTableAdapter
        '
        Me.RemembTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.remembTableAdapter = Me.RemembTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Cave1TextBox
        '
        Me.Cave1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave1", True))
        Me.Cave1TextBox.Location = New System.Drawing.Point(755, 39)
        Me.Cave1TextBox.Name = "Cave1TextBox"
        Me.Cave1TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave1TextBox.TabIndex = 307
        '
        'Cave2TextBox
        '
        Me.Cave2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave2", True))
        Me.Cave2TextBox.Location = New System.Drawing.Point(747, 27)
        Me.Cave2TextBox.Name = "Cave2TextBox"
        Me.Cave2TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave2TextBox.TabIndex = 309
        '
        'Cave3TextBox
        '
        Me.Cave3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave3", True))
        Me.Cave3TextBox.Location = New System.Drawing.Point(753, 25)
        Me.Cave3TextBox.Name = "Cave3TextBox"
        Me.Cave3TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave3TextBox.TabIndex = 311
        '
        'Cave4TextBox
        '
        Me.Cave4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave4", True))
        Me.Cave4TextBox.Location = New System.Drawing.Point(753, 26)
        Me.Cave4TextBox.Name = "Cave4TextBox"
        Me.Cave4TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave4TextBox.TabIndex = 313
        '
        'Cave5TextBox
        '
        Me.Cave5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave5", True))
        Me.Cave5TextBox.Location = New System.Drawing.Point(750, 25)
        Me.Cave5TextBox.Name = "Cave5TextBox"
        Me.Cave5TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave5TextBox.TabIndex = 315
        '
        'Cave6TextBox
        '
        Me.Cave6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave6", True))
        Me.Cave6TextBox.Location = New System.Drawing.Point(747, 35)
        Me.Cave6TextBox.Name = "Cave6TextBox"
        Me.Cave6TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave6TextBox.TabIndex = 317
        '
        'CatotTextBox
        '
        Me.CatotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "catot", True))
        Me.CatotTextBox.Location = New System.Drawing.Point(755, 34)
        Me.CatotTextBox.Name = "CatotTextBox"
        Me.CatotTextBox.Size = New System.Drawing.Size(53, 20)
        Me.CatotTextBox.TabIndex = 319
        '
        'EtotalTextBox
        '
        Me.EtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "etotal", True))
        Me.EtotalTextBox.Location = New System.Drawing.Point(750, 27)
        Me.EtotalTextBox.Name = "EtotalTextBox"
        Me.EtotalTextBox.Size = New System.Drawing.Size(53, 20)
        Me.EtotalTextBox.TabIndex = 321
        '
        'JamssTextBox
        '
        Me.JamssTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "jamss", True))
        Me.JamssTextBox.Location = New System.Drawing.Point(753, 36)
        Me.JamssTextBox.Name = "JamssTextBox"
        Me.JamssTextBox.Size = New System.Drawing.Size(53, 20)
        Me.JamssTextBox.TabIndex = 323
        '
        'BgftTextBox
        '
        Me.BgftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "bgft", True))
        Me.BgftTextBox.Location = New System.Drawing.Point(747, 31)
        Me.BgftTextBox.Name = "BgftTextBox"
        Me.BgftTextBox.Size = New System.Drawing.Size(53, 20)
        Me.BgftTextBox.TabIndex = 325
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(283, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 24)
        Me.Label2.TabIndex = 326
        Me.Label2.Text = "Exam "
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(12, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 400
        Me.Button3.Text = "ADM NO."
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AcceptButton = Me.ButtoSAVE
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(844, 367)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Cave1TextBox)
        Me.Controls.Add(Me.Cave2TextBox)
        Me.Controls.Add(Me.Cave3TextBox)
        Me.Controls.Add(Me.Cave4TextBox)
        Me.Controls.Add(Me.Cave5TextBox)
        Me.Controls.Add(Me.Cave6TextBox)
        Me.Controls.Add(Me.CatotTextBox)
        Me.Controls.Add(Me.EtotalTextBox)
        Me.Controls.Add(Me.JamssTextBox)
        Me.Controls.Add(Me.BgftTextBox)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Laco)
        Me.Controls.Add(Me.Lar)
        Me.Controls.Add(Me.Ls)
        Me.Controls.Add(Me.Lr)
        Me.Controls.Add(Me.Lh)
        Me.Controls.Add(Me.Ljg)
        Me.Controls.Add(Me.Lp)
        Me.Controls.Add(Me.Lb)
        Me.Controls.Add(Me.Lc)
        Me.Controls.Add(Me.Lk)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Le)
        Me.Controls.Add(Me.Lm)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.IdfTextBox)
        Me.Controls.Add(Me.RtpiTextBox)
        Me.Controls.Add(Me.Lco2)
        Me.Controls.Add(Me.Lco1)
        Me.Controls.Add(Me.ComboB1)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Tyrs)
        Me.Controls.Add(Me.Butclose)
        Me.Controls.Add(Me.ButtoSAVE)
        Me.Controls.Add(Me.mterm)
        Me.Controls.Add(Me.mform)
        Me.Controls.Add(Me.mname)
        Me.Controls.Add(Me.mIDt)
        Me.Controls.Add(Me.Tfro)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.ex3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.RadioButton7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(860, 405)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(860, 405)
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "EXAM MARKS"
        Me.TopMost = True
        CType(Me.Database2DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MentsaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Database3DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemembBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
