Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.dgPupils = New System.Windows.Forms.DataGrid
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.LoginToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleterecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ClassStreamsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KswSubjectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StudentDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AcademicsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReportsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PerformanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TermyrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddPhotoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchoolDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.sphotosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UserManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Order0726424389ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogoutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ACTIVATIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PRODUCTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangeResetCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnShowDetail = New System.Windows.Forms.Button
        Me.btnLoad = New System.Windows.Forms.Button
        Me.btexam = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.btnxstudent = New System.Windows.Forms.Button
        Me.BAbort = New System.Windows.Forms.Button
        Me.BSave = New System.Windows.Forms.Button
        Me.Treset = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Database2DataSet2 = New SchoolApp.Database2DataSet2
        Me.PasswBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PasswTableAdapter = New SchoolApp.Database2DataSet2TableAdapters.passwTableAdapter
        Me.TableAdapterManager = New SchoolApp.Database2DataSet2TableAdapters.TableAdapterManager
        Me.PasswordTextBox = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Database2DataSet3 = New SchoolApp.Database2DataSet3
        Me.ResetpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ResetpTableAdapter = New SchoolApp.Database2DataSet3TableAdapters.resetpTableAdapter
        Me.TableAdapterManager3 = New SchoolApp.Database2DataSet3TableAdapters.TableAdapterManager
        Me.ManagepTextBox = New System.Windows.Forms.TextBox
        Me.PdeleteTextBox = New System.Windows.Forms.TextBox
        Me.IdTextBox = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.FromsTextBox = New System.Windows.Forms.TextBox
        Me.YreTextBox = New System.Windows.Forms.TextBox
        Me.IdsTextBox = New System.Windows.Forms.TextBox
        Me.YrsTextBox = New System.Windows.Forms.TextBox
        Me.TerTextBox = New System.Windows.Forms.TextBox
        Me.IdTextBox1 = New System.Windows.Forms.TextBox
        Me.Database1DataSet5 = New SchoolApp.Database1DataSet5
        Me.PostedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PostedTableAdapter = New SchoolApp.Database1DataSet5TableAdapters.postedTableAdapter
        Me.TableAdapterManager6 = New SchoolApp.Database1DataSet5TableAdapters.TableAdapterManager
        Me.CloveTextBox = New System.Windows.Forms.TextBox
        Me.RiverTextBox = New System.Windows.Forms.TextBox
        Me.IdesTextBox = New System.Windows.Forms.TextBox
        Me.BTextBox = New System.Windows.Forms.TextBox
        Me.Btivate = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Treemb = New System.Windows.Forms.TextBox
        Me.Database1DataSet = New SchoolApp.Database1DataSet
        Me.ReembBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReembTableAdapter = New SchoolApp.Database1DataSetTableAdapters.reembTableAdapter
        Me.TableAdapterManager1 = New SchoolApp.Database1DataSetTableAdapters.TableAdapterManager
        Me.PolkTextBox = New System.Windows.Forms.TextBox
        Me.KpkTextBox = New System.Windows.Forms.TextBox
        Me.Database1DataSet1 = New SchoolApp.Database1DataSet1
        Me.InformaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.InformaTableAdapter = New SchoolApp.Database1DataSet1TableAdapters.informaTableAdapter
        Me.TableAdapterManager2 = New SchoolApp.Database1DataSet1TableAdapters.TableAdapterManager
        Me.StatesnameTextBox = New System.Windows.Forms.TextBox
        Me.BoxnoTextBox = New System.Windows.Forms.TextBox
        Me.RegioTextBox = New System.Windows.Forms.TextBox
        Me.TelnoTextBox = New System.Windows.Forms.TextBox
        Me.EmailnoTextBox = New System.Windows.Forms.TextBox
        Me.QtTextBox = New System.Windows.Forms.TextBox
        Me.Database1DataSet2 = New SchoolApp.Database1DataSet2
        Me.WnformaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WnformaTableAdapter = New SchoolApp.Database1DataSet2TableAdapters.wnformaTableAdapter
        Me.TableAdapterManager4 = New SchoolApp.Database1DataSet2TableAdapters.TableAdapterManager
        Me.ImagPictureBox = New System.Windows.Forms.PictureBox
        Me.TimsTextBox = New System.Windows.Forms.TextBox
        Me.Bphoto = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Database2DataSet = New SchoolApp.Database2DataSet
        Me.VeriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VeriTableAdapter = New SchoolApp.Database2DataSetTableAdapters.veriTableAdapter
        Me.TableAdapterManager5 = New SchoolApp.Database2DataSetTableAdapters.TableAdapterManager
        Me.St1TextBox = New System.Windows.Forms.TextBox
        Me.St2TextBox = New System.Windows.Forms.TextBox
        Me.St3TextBox = New System.Windows.Forms.TextBox
        Me.St4TextBox = New System.Windows.Forms.TextBox
        Me.St5TextBox = New System.Windows.Forms.TextBox
        Me.St6TextBox = New System.Windows.Forms.TextBox
        Me.St7TextBox = New System.Windows.Forms.TextBox
        Me.St8TextBox = New System.Windows.Forms.TextBox
        Me.ZvTextBox = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Tlogpass = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Todelet = New System.Windows.Forms.TextBox
        Me.Butcance = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TCNtman = New System.Windows.Forms.TextBox
        Me.Tmanage = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.BgfhTextBox = New System.Windows.Forms.TextBox
        Me.TexaminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Database3DataSet3 = New SchoolApp.Database3DataSet3
        Me.Exa4TextBox = New System.Windows.Forms.TextBox
        Me.Exa3TextBox = New System.Windows.Forms.TextBox
        Me.Exa2TextBox = New System.Windows.Forms.TextBox
        Me.Exa1TextBox = New System.Windows.Forms.TextBox
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Labeterm = New System.Windows.Forms.Label
        Me.Labyer = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Lnewte = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Database3DataSet1 = New SchoolApp.Database3DataSet1
        Me.TsubjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TsubjectsTableAdapter = New SchoolApp.Database3DataSet1TableAdapters.tsubjectsTableAdapter
        Me.TableAdapterManager7 = New SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager
        Me.MathsTextBox = New System.Windows.Forms.TextBox
        Me.EnglishTextBox = New System.Windows.Forms.TextBox
        Me.KiswahiliTextBox = New System.Windows.Forms.TextBox
        Me.ChemistryTextBox = New System.Windows.Forms.TextBox
        Me.BiologyTextBox = New System.Windows.Forms.TextBox
        Me.PhysicsTextBox = New System.Windows.Forms.TextBox
        Me.GeographyTextBox = New System.Windows.Forms.TextBox
        Me.HistoryTextBox = New System.Windows.Forms.TextBox
        Me.ReligionTextBox = New System.Windows.Forms.TextBox
        Me.BusinessTextBox = New System.Windows.Forms.TextBox
        Me.AgricultureTextBox = New System.Windows.Forms.TextBox
        Me.ComputerTextBox = New System.Windows.Forms.TextBox
        Me.Oth1TextBox = New System.Windows.Forms.TextBox
        Me.Oth2TextBox = New System.Windows.Forms.TextBox
        Me.Oth3TextBox = New System.Windows.Forms.TextBox
        Me.Oth4TextBox = New System.Windows.Forms.TextBox
        Me.Oth5TextBox = New System.Windows.Forms.TextBox
        Me.Oth6TextBox = New System.Windows.Forms.TextBox
        Me.TermsedTextBox = New System.Windows.Forms.TextBox
        Me.KjhjTextBox = New System.Windows.Forms.TextBox
        Me.Database3DataSet2 = New SchoolApp.Database3DataSet2
        Me.VerperfBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VerperfTableAdapter = New SchoolApp.Database3DataSet2TableAdapters.verperfTableAdapter
        Me.TableAdapterManager8 = New SchoolApp.Database3DataSet2TableAdapters.TableAdapterManager
        Me.VerperfDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Textterm = New System.Windows.Forms.TextBox
        Me.Lvo1 = New System.Windows.Forms.Label
        Me.Lvol2 = New System.Windows.Forms.Label
        Me.Lvol3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Lmaxs = New System.Windows.Forms.Label
        Me.Lsta = New System.Windows.Forms.Label
        Me.Lstb = New System.Windows.Forms.Label
        Me.Lstc = New System.Windows.Forms.Label
        Me.Lstd = New System.Windows.Forms.Label
        Me.Lste = New System.Windows.Forms.Label
        Me.Lstf = New System.Windows.Forms.Label
        Me.Lclasscha = New System.Windows.Forms.Label
        Me.Lchyear = New System.Windows.Forms.Label
        Me.Laben = New System.Windows.Forms.Label
        Me.Labelm = New System.Windows.Forms.Label
        Me.Database1DataSet3 = New SchoolApp.Database1DataSet3
        Me.SphotBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SphotTableAdapter = New SchoolApp.Database1DataSet3TableAdapters.sphotTableAdapter
        Me.TableAdapterManager9 = New SchoolApp.Database1DataSet3TableAdapters.TableAdapterManager
        Me.SphotDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdfTextBox = New System.Windows.Forms.TextBox
        Me.SpicsPictureBox = New System.Windows.Forms.PictureBox
        Me.RtpiTextBox = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TexaminTableAdapter = New SchoolApp.Database3DataSet3TableAdapters.texaminTableAdapter
        Me.TableAdapterManager10 = New SchoolApp.Database3DataSet3TableAdapters.TableAdapterManager
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.Tm8 = New System.Windows.Forms.TextBox
        Me.Tm7 = New System.Windows.Forms.TextBox
        Me.Tm6 = New System.Windows.Forms.TextBox
        Me.Tm5 = New System.Windows.Forms.TextBox
        Me.Tm4 = New System.Windows.Forms.TextBox
        Me.Tm3 = New System.Windows.Forms.TextBox
        Me.Tm2 = New System.Windows.Forms.TextBox
        Me.Tm1 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Database3DataSet4 = New SchoolApp.Database3DataSet4
        Me.RemembBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RemembTableAdapter = New SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter
        Me.TableAdapterManager11 = New SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager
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
        Me.Database4DataSet2 = New SchoolApp.Database4DataSet2
        Me.GroveinBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroveinTableAdapter = New SchoolApp.Database4DataSet2TableAdapters.groveinTableAdapter
        Me.TableAdapterManager12 = New SchoolApp.Database4DataSet2TableAdapters.TableAdapterManager
        Me.Vgd1TextBox = New System.Windows.Forms.TextBox
        Me.Vgd2TextBox = New System.Windows.Forms.TextBox
        Me.Vgd3TextBox = New System.Windows.Forms.TextBox
        Me.Vgd4TextBox = New System.Windows.Forms.TextBox
        Me.Vgd5TextBox = New System.Windows.Forms.TextBox
        Me.Vgd6TextBox = New System.Windows.Forms.TextBox
        Me.VkjhhTextBox = New System.Windows.Forms.TextBox
        Me.Tqwe = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.dgPupils, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.Database2DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResetpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PostedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReembBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InformaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database1DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WnformaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VeriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TexaminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TsubjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerperfBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VerperfDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.Database1DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SphotBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SphotDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpicsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Database3DataSet4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemembBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database4DataSet2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroveinBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgPupils
        '
        Me.dgPupils.AlternatingBackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dgPupils.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.dgPupils.DataMember = ""
        Me.dgPupils.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgPupils.Location = New System.Drawing.Point(0, 27)
        Me.dgPupils.Name = "dgPupils"
        Me.dgPupils.Size = New System.Drawing.Size(161, 646)
        Me.dgPupils.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.MenuStrip1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoginToolStripMenuItem, Me.DeleterecordsToolStripMenuItem, Me.AcademicsToolStripMenuItem, Me.HelpToolStripMenuItem, Me.LogoutToolStripMenuItem, Me.ACTIVATIONToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1020, 28)
        Me.MenuStrip1.TabIndex = 22
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'LoginToolStripMenuItem
        '
        Me.LoginToolStripMenuItem.Image = My.Resources.Resources.sc
        Me.LoginToolStripMenuItem.Name = "LoginToolStripMenuItem"
        Me.LoginToolStripMenuItem.Size = New System.Drawing.Size(76, 24)
        Me.LoginToolStripMenuItem.Text = "Login"
        '
        'DeleterecordsToolStripMenuItem
        '
        Me.DeleterecordsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.ClassStreamsToolStripMenuItem, Me.KswSubjectToolStripMenuItem, Me.StudentDetailsToolStripMenuItem})
        Me.DeleterecordsToolStripMenuItem.Image = My.Resources.Resources.P
        Me.DeleterecordsToolStripMenuItem.Name = "DeleterecordsToolStripMenuItem"
        Me.DeleterecordsToolStripMenuItem.Size = New System.Drawing.Size(97, 24)
        Me.DeleterecordsToolStripMenuItem.Text = "Records"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DeleteToolStripMenuItem.Enabled = False
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        Me.DeleteToolStripMenuItem.ToolTipText = "Erace records from the system"
        '
        'ClassStreamsToolStripMenuItem
        '
        Me.ClassStreamsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ClassStreamsToolStripMenuItem.Enabled = False
        Me.ClassStreamsToolStripMenuItem.Name = "ClassStreamsToolStripMenuItem"
        Me.ClassStreamsToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.ClassStreamsToolStripMenuItem.Text = "Class Streams"
        Me.ClassStreamsToolStripMenuItem.ToolTipText = "Set stream names for all classes"
        '
        'KswSubjectToolStripMenuItem
        '
        Me.KswSubjectToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.KswSubjectToolStripMenuItem.Enabled = False
        Me.KswSubjectToolStripMenuItem.Name = "KswSubjectToolStripMenuItem"
        Me.KswSubjectToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.KswSubjectToolStripMenuItem.Text = "Subject Comments"
        Me.KswSubjectToolStripMenuItem.ToolTipText = "Enter general comments to be used in reports"
        '
        'StudentDetailsToolStripMenuItem
        '
        Me.StudentDetailsToolStripMenuItem.Name = "StudentDetailsToolStripMenuItem"
        Me.StudentDetailsToolStripMenuItem.Size = New System.Drawing.Size(213, 24)
        Me.StudentDetailsToolStripMenuItem.Text = "Student details"
        Me.StudentDetailsToolStripMenuItem.ToolTipText = "Obtain student details and also register students"
        '
        'AcademicsToolStripMenuItem
        '
        Me.AcademicsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReportsToolStripMenuItem, Me.PerformanceToolStripMenuItem, Me.TermyrToolStripMenuItem, Me.AddPhotoToolStripMenuItem, Me.SchoolDetailsToolStripMenuItem, Me.sphotosToolStripMenuItem})
        Me.AcademicsToolStripMenuItem.Enabled = False
        Me.AcademicsToolStripMenuItem.Image = My.Resources.Resources.sc
        Me.AcademicsToolStripMenuItem.Name = "AcademicsToolStripMenuItem"
        Me.AcademicsToolStripMenuItem.Size = New System.Drawing.Size(94, 24)
        Me.AcademicsToolStripMenuItem.Text = "Reports"
        '
        'ReportsToolStripMenuItem
        '
        Me.ReportsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ReportsToolStripMenuItem.Name = "ReportsToolStripMenuItem"
        Me.ReportsToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.ReportsToolStripMenuItem.Text = "Mark entry and reports "
        Me.ReportsToolStripMenuItem.ToolTipText = "Enter marks and generate reports"
        '
        'PerformanceToolStripMenuItem
        '
        Me.PerformanceToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.PerformanceToolStripMenuItem.Name = "PerformanceToolStripMenuItem"
        Me.PerformanceToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.PerformanceToolStripMenuItem.Text = "Past performance"
        Me.PerformanceToolStripMenuItem.ToolTipText = "View summary of student past performances"
        '
        'TermyrToolStripMenuItem
        '
        Me.TermyrToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TermyrToolStripMenuItem.Name = "TermyrToolStripMenuItem"
        Me.TermyrToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.TermyrToolStripMenuItem.Text = "Set Term and Year"
        Me.TermyrToolStripMenuItem.ToolTipText = "Update to new term and year"
        '
        'AddPhotoToolStripMenuItem
        '
        Me.AddPhotoToolStripMenuItem.BackColor = System.Drawing.SystemColors.Control
        Me.AddPhotoToolStripMenuItem.Name = "AddPhotoToolStripMenuItem"
        Me.AddPhotoToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.AddPhotoToolStripMenuItem.Text = " School Photo"
        Me.AddPhotoToolStripMenuItem.ToolTipText = "Upload school badge photo"
        '
        'SchoolDetailsToolStripMenuItem
        '
        Me.SchoolDetailsToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SchoolDetailsToolStripMenuItem.Name = "SchoolDetailsToolStripMenuItem"
        Me.SchoolDetailsToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.SchoolDetailsToolStripMenuItem.Text = "School Details"
        Me.SchoolDetailsToolStripMenuItem.ToolTipText = "Enter details of the school"
        '
        'sphotosToolStripMenuItem
        '
        Me.sphotosToolStripMenuItem.Enabled = False
        Me.sphotosToolStripMenuItem.Name = "sphotosToolStripMenuItem"
        Me.sphotosToolStripMenuItem.Size = New System.Drawing.Size(241, 24)
        Me.sphotosToolStripMenuItem.Text = "Students Photo"
        Me.sphotosToolStripMenuItem.ToolTipText = "Upload student photos"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UserManualToolStripMenuItem, Me.Order0726424389ToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources._class
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(70, 24)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'UserManualToolStripMenuItem
        '
        Me.UserManualToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UserManualToolStripMenuItem.Image = My.Resources.Resources.P
        Me.UserManualToolStripMenuItem.Name = "UserManualToolStripMenuItem"
        Me.UserManualToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.UserManualToolStripMenuItem.Text = "User Manual"
        '
        'Order0726424389ToolStripMenuItem
        '
        Me.Order0726424389ToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.Order0726424389ToolStripMenuItem.Font = New System.Drawing.Font("Stencil", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Order0726424389ToolStripMenuItem.Name = "Order0726424389ToolStripMenuItem"
        Me.Order0726424389ToolStripMenuItem.Size = New System.Drawing.Size(208, 24)
        Me.Order0726424389ToolStripMenuItem.Text = "Order:0700000001 or"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("Stencil", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(208, 24)
        Me.ToolStripMenuItem2.Text = "                 0700000002"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogoutToolStripMenuItem1, Me.CloseToolStripMenuItem})
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(47, 24)
        Me.LogoutToolStripMenuItem.Text = "Exit"
        '
        'LogoutToolStripMenuItem1
        '
        Me.LogoutToolStripMenuItem1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.LogoutToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem})
        Me.LogoutToolStripMenuItem1.Enabled = False
        Me.LogoutToolStripMenuItem1.Font = New System.Drawing.Font("Rockwell Condensed", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogoutToolStripMenuItem1.Name = "LogoutToolStripMenuItem1"
        Me.LogoutToolStripMenuItem1.Size = New System.Drawing.Size(152, 24)
        Me.LogoutToolStripMenuItem1.Text = "Logout"
        '
        'CloseAllOtherWindowsBeforeLeavingToolStripMenuItem
        '
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.BackColor = System.Drawing.Color.Gray
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.Font = New System.Drawing.Font("Rockwell", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.ForeColor = System.Drawing.Color.Maroon
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.Name = "CloseAllOtherWindowsBeforeLeavingToolStripMenuItem"
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.Size = New System.Drawing.Size(366, 22)
        Me.CloseAllOtherWindowsBeforeLeavingToolStripMenuItem.Text = "Close all other windows before leaving!!"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.CloseToolStripMenuItem.Font = New System.Drawing.Font("Rockwell Condensed", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ACTIVATIONToolStripMenuItem
        '
        Me.ACTIVATIONToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PRODUCTToolStripMenuItem, Me.ChangeToolStripMenuItem, Me.ChangeResetCodeToolStripMenuItem})
        Me.ACTIVATIONToolStripMenuItem.Name = "ACTIVATIONToolStripMenuItem"
        Me.ACTIVATIONToolStripMenuItem.Size = New System.Drawing.Size(90, 24)
        Me.ACTIVATIONToolStripMenuItem.Text = "Activation"
        '
        'PRODUCTToolStripMenuItem
        '
        Me.PRODUCTToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PRODUCTToolStripMenuItem.Name = "PRODUCTToolStripMenuItem"
        Me.PRODUCTToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.PRODUCTToolStripMenuItem.Text = "Product"
        '
        'ChangeToolStripMenuItem
        '
        Me.ChangeToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ChangeToolStripMenuItem.Name = "ChangeToolStripMenuItem"
        Me.ChangeToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.ChangeToolStripMenuItem.Text = " Change Password"
        '
        'ChangeResetCodeToolStripMenuItem
        '
        Me.ChangeResetCodeToolStripMenuItem.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ChangeResetCodeToolStripMenuItem.Name = "ChangeResetCodeToolStripMenuItem"
        Me.ChangeResetCodeToolStripMenuItem.Size = New System.Drawing.Size(223, 24)
        Me.ChangeResetCodeToolStripMenuItem.Text = "Change Reset Code"
        '
        'btnNew
        '
        Me.btnNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNew.Location = New System.Drawing.Point(647, 53)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(60, 38)
        Me.btnNew.TabIndex = 4
        Me.btnNew.Text = vbCrLf
        '
        'btnShowDetail
        '
        Me.btnShowDetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowDetail.Location = New System.Drawing.Point(668, 47)
        Me.btnShowDetail.Name = "btnShowDetail"
        Me.btnShowDetail.Size = New System.Drawing.Size(60, 38)
        Me.btnShowDetail.TabIndex = 2
        Me.btnShowDetail.Text = vbCrLf
        '
        'btnLoad
        '
        Me.btnLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoad.Location = New System.Drawing.Point(647, 61)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(60, 29)
        Me.btnLoad.TabIndex = 1
        '
        'btexam
        '
        Me.btexam.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btexam.Enabled = False
        Me.btexam.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btexam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btexam.Location = New System.Drawing.Point(155, 92)
        Me.btexam.Name = "btexam"
        Me.btexam.Size = New System.Drawing.Size(41, 29)
        Me.btexam.TabIndex = 26
        Me.btexam.Text = "GO!"
        Me.btexam.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(53, 94)
        Me.TextBox1.MaxLength = 8
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(96, 26)
        Me.TextBox1.TabIndex = 27
        '
        'btnxstudent
        '
        Me.btnxstudent.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnxstudent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnxstudent.Enabled = False
        Me.btnxstudent.Location = New System.Drawing.Point(155, 12)
        Me.btnxstudent.Name = "btnxstudent"
        Me.btnxstudent.Size = New System.Drawing.Size(86, 26)
        Me.btnxstudent.TabIndex = 28
        Me.btnxstudent.Text = "Register"
        Me.btnxstudent.UseVisualStyleBackColor = False
        '
        'BAbort
        '
        Me.BAbort.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.BAbort.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.BAbort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BAbort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BAbort.Location = New System.Drawing.Point(140, 45)
        Me.BAbort.Name = "BAbort"
        Me.BAbort.Size = New System.Drawing.Size(52, 23)
        Me.BAbort.TabIndex = 32
        Me.BAbort.Text = "Abort"
        Me.BAbort.UseVisualStyleBackColor = False
        Me.BAbort.Visible = False
        '
        'BSave
        '
        Me.BSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BSave.ForeColor = System.Drawing.Color.Green
        Me.BSave.Location = New System.Drawing.Point(110, 42)
        Me.BSave.Name = "BSave"
        Me.BSave.Size = New System.Drawing.Size(51, 23)
        Me.BSave.TabIndex = 34
        Me.BSave.Text = "Save"
        Me.BSave.UseVisualStyleBackColor = True
        '
        'Treset
        '
        Me.Treset.Location = New System.Drawing.Point(84, 19)
        Me.Treset.MaxLength = 15
        Me.Treset.Name = "Treset"
        Me.Treset.PasswordChar = Global.Microsoft.VisualBasic.ChrW(37)
        Me.Treset.Size = New System.Drawing.Size(100, 20)
        Me.Treset.TabIndex = 35
        Me.Treset.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 13)
        Me.Label1.TabIndex = 36
        Me.Label1.Text = "Reset code"
        Me.Label1.Visible = False
        '
        'Database2DataSet2
        '
        Me.Database2DataSet2.DataSetName = "Database2DataSet2"
        Me.Database2DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PasswBindingSource
        '
        Me.PasswBindingSource.DataMember = "passw"
        Me.PasswBindingSource.DataSource = Me.Database2DataSet2
        '
        'PasswTableAdapter
        '
        Me.PasswTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.passwTableAdapter = Me.PasswTableAdapter
        Me.TableAdapterManager.UpdateOrder = SchoolApp.Database2DataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PasswordTextBox
        '
        Me.PasswordTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PasswBindingSource, "password", True))
        Me.PasswordTextBox.Location = New System.Drawing.Point(647, 42)
        Me.PasswordTextBox.MaxLength = 15
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PasswordTextBox.TabIndex = 62
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 13)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Delete password"
        '
        'Database2DataSet3
        '
        Me.Database2DataSet3.DataSetName = "Database2DataSet3"
        Me.Database2DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ResetpBindingSource
        '
        Me.ResetpBindingSource.DataMember = "resetp"
        Me.ResetpBindingSource.DataSource = Me.Database2DataSet3
        '
        'ResetpTableAdapter
        '
        Me.ResetpTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager3
        '
        Me.TableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager3.resetpTableAdapter = Me.ResetpTableAdapter
        Me.TableAdapterManager3.UpdateOrder = SchoolApp.Database2DataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ManagepTextBox
        '
        Me.ManagepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResetpBindingSource, "managep", True))
        Me.ManagepTextBox.Location = New System.Drawing.Point(696, 53)
        Me.ManagepTextBox.Name = "ManagepTextBox"
        Me.ManagepTextBox.Size = New System.Drawing.Size(75, 20)
        Me.ManagepTextBox.TabIndex = 86
        '
        'PdeleteTextBox
        '
        Me.PdeleteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResetpBindingSource, "pdelete", True))
        Me.PdeleteTextBox.Location = New System.Drawing.Point(696, 51)
        Me.PdeleteTextBox.MaxLength = 30
        Me.PdeleteTextBox.Name = "PdeleteTextBox"
        Me.PdeleteTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PdeleteTextBox.TabIndex = 88
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ResetpBindingSource, "id", True))
        Me.IdTextBox.Location = New System.Drawing.Point(647, 57)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdTextBox.TabIndex = 90
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"2012", "2013", "2014", "2015", "2016", "2017", "2018", "2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030", "2031", "2032", "2033", "2034", "2035", "2036", "2037", "2038", "2039", "2040", "2041", "2042", "2043", "2044", "2045", "2046", "2047", "2048", "2049", "2050", "2051", "2052", "2053", "2054", "2055", "2056", "2057", "2058", "2059", "2060", "2061", "2062", "2063", "2064", "2065", "2066", "2067", "2068", "2069", "2070", "2071", "2072", "2073", "2074", "2075", "2076", "2077", "2078", "2079", "2080", "2081", "2082", "2083", "2084", "2085", "2086", "2087", "2088", "2089", "2090", "2091", "2092", "2093", "2094", "2095", "2096", "2097", "2098", "2099", "2100", "2101", "2102", "2103", "2104", "2105", "2106", "2107", "2108", "2109", "2110", "2111", "2112"})
        Me.ComboBox1.Location = New System.Drawing.Point(181, 258)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 24)
        Me.ComboBox1.TabIndex = 93
        Me.ComboBox1.Text = "YEAR SET"
        Me.ComboBox1.Visible = False
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"TERM 1", "TERM 2", "TERM 3"})
        Me.ComboBox2.Location = New System.Drawing.Point(472, 258)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 24)
        Me.ComboBox2.TabIndex = 94
        Me.ComboBox2.Text = "TERM SET"
        Me.ComboBox2.Visible = False
        '
        'FromsTextBox
        '
        Me.FromsTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FromsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FromsTextBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.FromsTextBox.Enabled = False
        Me.FromsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FromsTextBox.ForeColor = System.Drawing.Color.Purple
        Me.FromsTextBox.Location = New System.Drawing.Point(653, 59)
        Me.FromsTextBox.Name = "FromsTextBox"
        Me.FromsTextBox.Size = New System.Drawing.Size(125, 22)
        Me.FromsTextBox.TabIndex = 95
        '
        'YreTextBox
        '
        Me.YreTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YreTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YreTextBox.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.YreTextBox.Enabled = False
        Me.YreTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YreTextBox.ForeColor = System.Drawing.Color.Purple
        Me.YreTextBox.Location = New System.Drawing.Point(647, 60)
        Me.YreTextBox.Name = "YreTextBox"
        Me.YreTextBox.Size = New System.Drawing.Size(125, 22)
        Me.YreTextBox.TabIndex = 97
        '
        'IdsTextBox
        '
        Me.IdsTextBox.Location = New System.Drawing.Point(668, 63)
        Me.IdsTextBox.Name = "IdsTextBox"
        Me.IdsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdsTextBox.TabIndex = 99
        '
        'YrsTextBox
        '
        Me.YrsTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YrsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.YrsTextBox.Enabled = False
        Me.YrsTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YrsTextBox.Location = New System.Drawing.Point(647, 51)
        Me.YrsTextBox.Name = "YrsTextBox"
        Me.YrsTextBox.Size = New System.Drawing.Size(100, 19)
        Me.YrsTextBox.TabIndex = 101
        '
        'TerTextBox
        '
        Me.TerTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TerTextBox.Enabled = False
        Me.TerTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TerTextBox.Location = New System.Drawing.Point(653, 57)
        Me.TerTextBox.Name = "TerTextBox"
        Me.TerTextBox.Size = New System.Drawing.Size(100, 19)
        Me.TerTextBox.TabIndex = 103
        '
        'IdTextBox1
        '
        Me.IdTextBox1.Location = New System.Drawing.Point(647, 60)
        Me.IdTextBox1.Name = "IdTextBox1"
        Me.IdTextBox1.Size = New System.Drawing.Size(100, 20)
        Me.IdTextBox1.TabIndex = 105
        '
        'Database1DataSet5
        '
        Me.Database1DataSet5.DataSetName = "Database1DataSet5"
        Me.Database1DataSet5.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PostedBindingSource
        '
        Me.PostedBindingSource.DataMember = "posted"
        Me.PostedBindingSource.DataSource = Me.Database1DataSet5
        '
        'PostedTableAdapter
        '
        Me.PostedTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager6
        '
        Me.TableAdapterManager6.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager6.postedTableAdapter = Me.PostedTableAdapter
        Me.TableAdapterManager6.UpdateOrder = SchoolApp.Database1DataSet5TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'CloveTextBox
        '
        Me.CloveTextBox.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CloveTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CloveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostedBindingSource, "clove", True))
        Me.CloveTextBox.Enabled = False
        Me.CloveTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloveTextBox.Location = New System.Drawing.Point(647, 90)
        Me.CloveTextBox.Name = "CloveTextBox"
        Me.CloveTextBox.Size = New System.Drawing.Size(108, 13)
        Me.CloveTextBox.TabIndex = 106
        '
        'RiverTextBox
        '
        Me.RiverTextBox.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.RiverTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RiverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostedBindingSource, "river", True))
        Me.RiverTextBox.Enabled = False
        Me.RiverTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RiverTextBox.Location = New System.Drawing.Point(653, 64)
        Me.RiverTextBox.Name = "RiverTextBox"
        Me.RiverTextBox.Size = New System.Drawing.Size(108, 13)
        Me.RiverTextBox.TabIndex = 108
        '
        'IdesTextBox
        '
        Me.IdesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PostedBindingSource, "ides", True))
        Me.IdesTextBox.Location = New System.Drawing.Point(647, 62)
        Me.IdesTextBox.Name = "IdesTextBox"
        Me.IdesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdesTextBox.TabIndex = 110
        '
        'BTextBox
        '
        Me.BTextBox.Location = New System.Drawing.Point(653, 47)
        Me.BTextBox.Name = "BTextBox"
        Me.BTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BTextBox.TabIndex = 127
        '
        'Btivate
        '
        Me.Btivate.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Btivate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btivate.Location = New System.Drawing.Point(84, 46)
        Me.Btivate.Name = "Btivate"
        Me.Btivate.Size = New System.Drawing.Size(49, 23)
        Me.Btivate.TabIndex = 134
        Me.Btivate.Text = "OK"
        Me.Btivate.UseVisualStyleBackColor = False
        Me.Btivate.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(123, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 135
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Treemb
        '
        Me.Treemb.Location = New System.Drawing.Point(12, 18)
        Me.Treemb.MaxLength = 25
        Me.Treemb.Name = "Treemb"
        Me.Treemb.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.Treemb.Size = New System.Drawing.Size(90, 20)
        Me.Treemb.TabIndex = 136
        Me.Treemb.Visible = False
        '
        'Database1DataSet
        '
        Me.Database1DataSet.DataSetName = "Database1DataSet"
        Me.Database1DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReembBindingSource
        '
        Me.ReembBindingSource.DataMember = "reemb"
        Me.ReembBindingSource.DataSource = Me.Database1DataSet
        '
        'ReembTableAdapter
        '
        Me.ReembTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.reembTableAdapter = Me.ReembTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SchoolApp.Database1DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PolkTextBox
        '
        Me.PolkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReembBindingSource, "polk", True))
        Me.PolkTextBox.Location = New System.Drawing.Point(653, 61)
        Me.PolkTextBox.Name = "PolkTextBox"
        Me.PolkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PolkTextBox.TabIndex = 137
        '
        'KpkTextBox
        '
        Me.KpkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ReembBindingSource, "kpk", True))
        Me.KpkTextBox.Location = New System.Drawing.Point(647, 54)
        Me.KpkTextBox.Name = "KpkTextBox"
        Me.KpkTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KpkTextBox.TabIndex = 139
        '
        'Database1DataSet1
        '
        Me.Database1DataSet1.DataSetName = "Database1DataSet1"
        Me.Database1DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'InformaBindingSource
        '
        Me.InformaBindingSource.DataMember = "informa"
        Me.InformaBindingSource.DataSource = Me.Database1DataSet1
        '
        'InformaTableAdapter
        '
        Me.InformaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.informaTableAdapter = Me.InformaTableAdapter
        Me.TableAdapterManager2.UpdateOrder = SchoolApp.Database1DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'StatesnameTextBox
        '
        Me.StatesnameTextBox.BackColor = System.Drawing.Color.White
        Me.StatesnameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatesnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "statesname", True))
        Me.StatesnameTextBox.Enabled = False
        Me.StatesnameTextBox.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatesnameTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StatesnameTextBox.Location = New System.Drawing.Point(19, 14)
        Me.StatesnameTextBox.MaxLength = 30
        Me.StatesnameTextBox.Name = "StatesnameTextBox"
        Me.StatesnameTextBox.Size = New System.Drawing.Size(304, 30)
        Me.StatesnameTextBox.TabIndex = 140
        Me.StatesnameTextBox.Text = "GREENFIELD ACADEMY"
        '
        'BoxnoTextBox
        '
        Me.BoxnoTextBox.BackColor = System.Drawing.Color.White
        Me.BoxnoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BoxnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "boxno", True))
        Me.BoxnoTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxnoTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BoxnoTextBox.Location = New System.Drawing.Point(19, 46)
        Me.BoxnoTextBox.MaxLength = 35
        Me.BoxnoTextBox.Name = "BoxnoTextBox"
        Me.BoxnoTextBox.Size = New System.Drawing.Size(304, 23)
        Me.BoxnoTextBox.TabIndex = 142
        '
        'RegioTextBox
        '
        Me.RegioTextBox.BackColor = System.Drawing.Color.White
        Me.RegioTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RegioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "regio", True))
        Me.RegioTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegioTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RegioTextBox.Location = New System.Drawing.Point(19, 81)
        Me.RegioTextBox.MaxLength = 35
        Me.RegioTextBox.Name = "RegioTextBox"
        Me.RegioTextBox.Size = New System.Drawing.Size(304, 23)
        Me.RegioTextBox.TabIndex = 144
        '
        'TelnoTextBox
        '
        Me.TelnoTextBox.BackColor = System.Drawing.Color.White
        Me.TelnoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TelnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "telno", True))
        Me.TelnoTextBox.Enabled = False
        Me.TelnoTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TelnoTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TelnoTextBox.Location = New System.Drawing.Point(19, 110)
        Me.TelnoTextBox.MaxLength = 35
        Me.TelnoTextBox.Name = "TelnoTextBox"
        Me.TelnoTextBox.Size = New System.Drawing.Size(304, 23)
        Me.TelnoTextBox.TabIndex = 146
        '
        'EmailnoTextBox
        '
        Me.EmailnoTextBox.BackColor = System.Drawing.Color.White
        Me.EmailnoTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmailnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "emailno", True))
        Me.EmailnoTextBox.Enabled = False
        Me.EmailnoTextBox.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailnoTextBox.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EmailnoTextBox.Location = New System.Drawing.Point(19, 139)
        Me.EmailnoTextBox.MaxLength = 35
        Me.EmailnoTextBox.Name = "EmailnoTextBox"
        Me.EmailnoTextBox.Size = New System.Drawing.Size(302, 23)
        Me.EmailnoTextBox.TabIndex = 148
        '
        'QtTextBox
        '
        Me.QtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InformaBindingSource, "qt", True))
        Me.QtTextBox.Location = New System.Drawing.Point(647, 64)
        Me.QtTextBox.Name = "QtTextBox"
        Me.QtTextBox.Size = New System.Drawing.Size(100, 20)
        Me.QtTextBox.TabIndex = 150
        '
        'Database1DataSet2
        '
        Me.Database1DataSet2.DataSetName = "Database1DataSet2"
        Me.Database1DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'WnformaBindingSource
        '
        Me.WnformaBindingSource.DataMember = "wnforma"
        Me.WnformaBindingSource.DataSource = Me.Database1DataSet2
        '
        'WnformaTableAdapter
        '
        Me.WnformaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager4
        '
        Me.TableAdapterManager4.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager4.UpdateOrder = SchoolApp.Database1DataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager4.wnformaTableAdapter = Me.WnformaTableAdapter
        '
        'ImagPictureBox
        '
        Me.ImagPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.WnformaBindingSource, "imag", True))
        Me.ImagPictureBox.Location = New System.Drawing.Point(664, 47)
        Me.ImagPictureBox.Name = "ImagPictureBox"
        Me.ImagPictureBox.Size = New System.Drawing.Size(114, 106)
        Me.ImagPictureBox.TabIndex = 151
        Me.ImagPictureBox.TabStop = False
        '
        'TimsTextBox
        '
        Me.TimsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.WnformaBindingSource, "tims", True))
        Me.TimsTextBox.Location = New System.Drawing.Point(647, 67)
        Me.TimsTextBox.Name = "TimsTextBox"
        Me.TimsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TimsTextBox.TabIndex = 153
        '
        'Bphoto
        '
        Me.Bphoto.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Bphoto.Location = New System.Drawing.Point(319, 224)
        Me.Bphoto.Name = "Bphoto"
        Me.Bphoto.Size = New System.Drawing.Size(52, 27)
        Me.Bphoto.TabIndex = 154
        Me.Bphoto.Text = "Photo"
        Me.Bphoto.UseVisualStyleBackColor = False
        Me.Bphoto.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "Image"
        '
        'Database2DataSet
        '
        Me.Database2DataSet.DataSetName = "Database2DataSet"
        Me.Database2DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VeriBindingSource
        '
        Me.VeriBindingSource.DataMember = "veri"
        Me.VeriBindingSource.DataSource = Me.Database2DataSet
        '
        'VeriTableAdapter
        '
        Me.VeriTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager5
        '
        Me.TableAdapterManager5.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager5.UpdateOrder = SchoolApp.Database2DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager5.veriTableAdapter = Me.VeriTableAdapter
        '
        'St1TextBox
        '
        Me.St1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st1", True))
        Me.St1TextBox.Location = New System.Drawing.Point(647, 65)
        Me.St1TextBox.Name = "St1TextBox"
        Me.St1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St1TextBox.TabIndex = 155
        '
        'St2TextBox
        '
        Me.St2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st2", True))
        Me.St2TextBox.Location = New System.Drawing.Point(647, 54)
        Me.St2TextBox.Name = "St2TextBox"
        Me.St2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St2TextBox.TabIndex = 157
        '
        'St3TextBox
        '
        Me.St3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st3", True))
        Me.St3TextBox.Location = New System.Drawing.Point(653, 62)
        Me.St3TextBox.Name = "St3TextBox"
        Me.St3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St3TextBox.TabIndex = 159
        '
        'St4TextBox
        '
        Me.St4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st4", True))
        Me.St4TextBox.Location = New System.Drawing.Point(647, 52)
        Me.St4TextBox.Name = "St4TextBox"
        Me.St4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St4TextBox.TabIndex = 161
        '
        'St5TextBox
        '
        Me.St5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st5", True))
        Me.St5TextBox.Location = New System.Drawing.Point(647, 57)
        Me.St5TextBox.Name = "St5TextBox"
        Me.St5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St5TextBox.TabIndex = 163
        '
        'St6TextBox
        '
        Me.St6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st6", True))
        Me.St6TextBox.Location = New System.Drawing.Point(653, 62)
        Me.St6TextBox.Name = "St6TextBox"
        Me.St6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St6TextBox.TabIndex = 165
        '
        'St7TextBox
        '
        Me.St7TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st7", True))
        Me.St7TextBox.Location = New System.Drawing.Point(647, 54)
        Me.St7TextBox.Name = "St7TextBox"
        Me.St7TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St7TextBox.TabIndex = 167
        '
        'St8TextBox
        '
        Me.St8TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "st8", True))
        Me.St8TextBox.Location = New System.Drawing.Point(647, 60)
        Me.St8TextBox.Name = "St8TextBox"
        Me.St8TextBox.Size = New System.Drawing.Size(100, 20)
        Me.St8TextBox.TabIndex = 169
        '
        'ZvTextBox
        '
        Me.ZvTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VeriBindingSource, "zv", True))
        Me.ZvTextBox.Location = New System.Drawing.Point(647, 63)
        Me.ZvTextBox.Name = "ZvTextBox"
        Me.ZvTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZvTextBox.TabIndex = 171
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.Treset)
        Me.Panel1.Controls.Add(Me.Tmanage)
        Me.Panel1.Controls.Add(Me.BAbort)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Btivate)
        Me.Panel1.Location = New System.Drawing.Point(569, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(314, 172)
        Me.Panel1.TabIndex = 173
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(117, 127)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 247
        Me.Button6.Text = "Yr reset"
        Me.Button6.UseVisualStyleBackColor = True
        Me.Button6.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Tlogpass)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Todelet)
        Me.GroupBox3.Controls.Add(Me.Butcance)
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(45, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(213, 100)
        Me.GroupBox3.TabIndex = 176
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Visible = False
        '
        'Tlogpass
        '
        Me.Tlogpass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PasswBindingSource, "password", True))
        Me.Tlogpass.Location = New System.Drawing.Point(102, 16)
        Me.Tlogpass.MaxLength = 10
        Me.Tlogpass.Name = "Tlogpass"
        Me.Tlogpass.Size = New System.Drawing.Size(100, 20)
        Me.Tlogpass.TabIndex = 182
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 13)
        Me.Label3.TabIndex = 181
        Me.Label3.Text = "Login Password"
        '
        'Todelet
        '
        Me.Todelet.Location = New System.Drawing.Point(102, 42)
        Me.Todelet.MaxLength = 10
        Me.Todelet.Name = "Todelet"
        Me.Todelet.Size = New System.Drawing.Size(100, 20)
        Me.Todelet.TabIndex = 137
        '
        'Butcance
        '
        Me.Butcance.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Butcance.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Butcance.Location = New System.Drawing.Point(27, 68)
        Me.Butcance.Name = "Butcance"
        Me.Butcance.Size = New System.Drawing.Size(75, 23)
        Me.Butcance.TabIndex = 179
        Me.Butcance.Text = "CANCEL"
        Me.Butcance.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.TCNtman)
        Me.GroupBox4.Controls.Add(Me.Treemb)
        Me.GroupBox4.Controls.Add(Me.BSave)
        Me.GroupBox4.Location = New System.Drawing.Point(45, 10)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 75)
        Me.GroupBox4.TabIndex = 176
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Visible = False
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Green
        Me.Button4.Location = New System.Drawing.Point(110, 41)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(51, 23)
        Me.Button4.TabIndex = 183
        Me.Button4.Text = "Save"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 182
        Me.Label5.Text = "Reset Code"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(109, 15)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(52, 23)
        Me.Button3.TabIndex = 179
        Me.Button3.Text = "Abort"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TCNtman
        '
        Me.TCNtman.Location = New System.Drawing.Point(12, 44)
        Me.TCNtman.MaxLength = 10
        Me.TCNtman.Name = "TCNtman"
        Me.TCNtman.Size = New System.Drawing.Size(90, 20)
        Me.TCNtman.TabIndex = 137
        '
        'Tmanage
        '
        Me.Tmanage.Location = New System.Drawing.Point(84, 20)
        Me.Tmanage.MaxLength = 15
        Me.Tmanage.Name = "Tmanage"
        Me.Tmanage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(36)
        Me.Tmanage.Size = New System.Drawing.Size(100, 20)
        Me.Tmanage.TabIndex = 180
        Me.Tmanage.Visible = False
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(319, 227)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(51, 23)
        Me.Button5.TabIndex = 184
        Me.Button5.Text = "Save"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button2.Location = New System.Drawing.Point(386, 226)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(52, 23)
        Me.Button2.TabIndex = 178
        Me.Button2.Text = "Abort"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton12)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.BgfhTextBox)
        Me.GroupBox1.Controls.Add(Me.Exa4TextBox)
        Me.GroupBox1.Controls.Add(Me.Exa3TextBox)
        Me.GroupBox1.Controls.Add(Me.Exa2TextBox)
        Me.GroupBox1.Controls.Add(Me.Exa1TextBox)
        Me.GroupBox1.Controls.Add(Me.RadioButton4)
        Me.GroupBox1.Controls.Add(Me.btnxstudent)
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.btexam)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton5)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(275, 282)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(248, 127)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.Location = New System.Drawing.Point(155, 69)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton12.TabIndex = 194
        Me.RadioButton12.Text = "Exam4"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'BgfhTextBox
        '
        Me.BgfhTextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.BgfhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "bgfh", True))
        Me.BgfhTextBox.Location = New System.Drawing.Point(88, 99)
        Me.BgfhTextBox.Name = "BgfhTextBox"
        Me.BgfhTextBox.Size = New System.Drawing.Size(32, 13)
        Me.BgfhTextBox.TabIndex = 9
        '
        'TexaminBindingSource
        '
        Me.TexaminBindingSource.DataMember = "texamin"
        Me.TexaminBindingSource.DataSource = Me.Database3DataSet3
        '
        'Database3DataSet3
        '
        Me.Database3DataSet3.DataSetName = "Database3DataSet3"
        Me.Database3DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Exa4TextBox
        '
        Me.Exa4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Exa4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa4", True))
        Me.Exa4TextBox.Location = New System.Drawing.Point(53, 98)
        Me.Exa4TextBox.Name = "Exa4TextBox"
        Me.Exa4TextBox.Size = New System.Drawing.Size(32, 13)
        Me.Exa4TextBox.TabIndex = 7
        '
        'Exa3TextBox
        '
        Me.Exa3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Exa3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa3", True))
        Me.Exa3TextBox.Location = New System.Drawing.Point(53, 98)
        Me.Exa3TextBox.Name = "Exa3TextBox"
        Me.Exa3TextBox.Size = New System.Drawing.Size(32, 13)
        Me.Exa3TextBox.TabIndex = 5
        '
        'Exa2TextBox
        '
        Me.Exa2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Exa2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa2", True))
        Me.Exa2TextBox.Location = New System.Drawing.Point(53, 98)
        Me.Exa2TextBox.Name = "Exa2TextBox"
        Me.Exa2TextBox.Size = New System.Drawing.Size(32, 13)
        Me.Exa2TextBox.TabIndex = 3
        '
        'Exa1TextBox
        '
        Me.Exa1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Exa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa1", True))
        Me.Exa1TextBox.Location = New System.Drawing.Point(77, 99)
        Me.Exa1TextBox.Name = "Exa1TextBox"
        Me.Exa1TextBox.Size = New System.Drawing.Size(32, 13)
        Me.Exa1TextBox.TabIndex = 1
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(155, 44)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton4.TabIndex = 191
        Me.RadioButton4.Text = "Exam4"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(22, 69)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton3.TabIndex = 190
        Me.RadioButton3.Text = "Exam3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(22, 38)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton2.TabIndex = 189
        Me.RadioButton2.Text = "Exam2"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(22, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton1.TabIndex = 188
        Me.RadioButton1.Text = "Exam1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RadioButton5.Checked = True
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(77, 98)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(63, 19)
        Me.RadioButton5.TabIndex = 192
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Exam1"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(77, 97)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(57, 20)
        Me.TextBox2.TabIndex = 193
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BoxnoTextBox)
        Me.GroupBox2.Controls.Add(Me.EmailnoTextBox)
        Me.GroupBox2.Controls.Add(Me.StatesnameTextBox)
        Me.GroupBox2.Controls.Add(Me.TelnoTextBox)
        Me.GroupBox2.Controls.Add(Me.RegioTextBox)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox2.Location = New System.Drawing.Point(195, 42)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(350, 172)
        Me.GroupBox2.TabIndex = 175
        Me.GroupBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(304, 253)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 26)
        Me.Label4.TabIndex = 177
        Me.Label4.Text = "TIME"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Labeterm
        '
        Me.Labeterm.AutoSize = True
        Me.Labeterm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labeterm.Location = New System.Drawing.Point(490, 263)
        Me.Labeterm.Name = "Labeterm"
        Me.Labeterm.Size = New System.Drawing.Size(41, 16)
        Me.Labeterm.TabIndex = 185
        Me.Labeterm.Text = "Year"
        '
        'Labyer
        '
        Me.Labyer.AutoSize = True
        Me.Labyer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labyer.Location = New System.Drawing.Point(226, 263)
        Me.Labyer.Name = "Labyer"
        Me.Labyer.Size = New System.Drawing.Size(44, 16)
        Me.Labyer.TabIndex = 186
        Me.Labyer.Text = "Term"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(180, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(383, 191)
        Me.PictureBox1.TabIndex = 187
        Me.PictureBox1.TabStop = False
        '
        'Lnewte
        '
        Me.Lnewte.AutoSize = True
        Me.Lnewte.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lnewte.Location = New System.Drawing.Point(729, 302)
        Me.Lnewte.Name = "Lnewte"
        Me.Lnewte.Size = New System.Drawing.Size(39, 13)
        Me.Lnewte.TabIndex = 188
        Me.Lnewte.Text = "Label6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label6.Location = New System.Drawing.Point(648, 320)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 189
        Me.Label6.Text = "Label6"
        '
        'Database3DataSet1
        '
        Me.Database3DataSet1.DataSetName = "Database3DataSet1"
        Me.Database3DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TsubjectsBindingSource
        '
        Me.TsubjectsBindingSource.DataMember = "tsubjects"
        Me.TsubjectsBindingSource.DataSource = Me.Database3DataSet1
        '
        'TsubjectsTableAdapter
        '
        Me.TsubjectsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager7
        '
        Me.TableAdapterManager7.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager7.tsubjectsTableAdapter = Me.TsubjectsTableAdapter
        Me.TableAdapterManager7.UpdateOrder = SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MathsTextBox
        '
        Me.MathsTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MathsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Maths", True))
        Me.MathsTextBox.Location = New System.Drawing.Point(671, 109)
        Me.MathsTextBox.Name = "MathsTextBox"
        Me.MathsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MathsTextBox.TabIndex = 190
        '
        'EnglishTextBox
        '
        Me.EnglishTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EnglishTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "English", True))
        Me.EnglishTextBox.Location = New System.Drawing.Point(672, 87)
        Me.EnglishTextBox.Name = "EnglishTextBox"
        Me.EnglishTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EnglishTextBox.TabIndex = 192
        '
        'KiswahiliTextBox
        '
        Me.KiswahiliTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KiswahiliTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Kiswahili", True))
        Me.KiswahiliTextBox.Location = New System.Drawing.Point(678, 83)
        Me.KiswahiliTextBox.Name = "KiswahiliTextBox"
        Me.KiswahiliTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KiswahiliTextBox.TabIndex = 194
        '
        'ChemistryTextBox
        '
        Me.ChemistryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChemistryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Chemistry", True))
        Me.ChemistryTextBox.Location = New System.Drawing.Point(668, 91)
        Me.ChemistryTextBox.Name = "ChemistryTextBox"
        Me.ChemistryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ChemistryTextBox.TabIndex = 196
        '
        'BiologyTextBox
        '
        Me.BiologyTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BiologyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Biology", True))
        Me.BiologyTextBox.Location = New System.Drawing.Point(671, 65)
        Me.BiologyTextBox.Name = "BiologyTextBox"
        Me.BiologyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BiologyTextBox.TabIndex = 198
        '
        'PhysicsTextBox
        '
        Me.PhysicsTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PhysicsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Physics", True))
        Me.PhysicsTextBox.Location = New System.Drawing.Point(678, 109)
        Me.PhysicsTextBox.Name = "PhysicsTextBox"
        Me.PhysicsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PhysicsTextBox.TabIndex = 200
        '
        'GeographyTextBox
        '
        Me.GeographyTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GeographyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Geography", True))
        Me.GeographyTextBox.Location = New System.Drawing.Point(672, 73)
        Me.GeographyTextBox.Name = "GeographyTextBox"
        Me.GeographyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.GeographyTextBox.TabIndex = 202
        '
        'HistoryTextBox
        '
        Me.HistoryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.HistoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "History", True))
        Me.HistoryTextBox.Location = New System.Drawing.Point(678, 73)
        Me.HistoryTextBox.Name = "HistoryTextBox"
        Me.HistoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HistoryTextBox.TabIndex = 204
        '
        'ReligionTextBox
        '
        Me.ReligionTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ReligionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Religion", True))
        Me.ReligionTextBox.Location = New System.Drawing.Point(668, 76)
        Me.ReligionTextBox.Name = "ReligionTextBox"
        Me.ReligionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ReligionTextBox.TabIndex = 206
        '
        'BusinessTextBox
        '
        Me.BusinessTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BusinessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Business", True))
        Me.BusinessTextBox.Location = New System.Drawing.Point(668, 80)
        Me.BusinessTextBox.Name = "BusinessTextBox"
        Me.BusinessTextBox.Size = New System.Drawing.Size(100, 20)
        Me.BusinessTextBox.TabIndex = 208
        '
        'AgricultureTextBox
        '
        Me.AgricultureTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AgricultureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Agriculture", True))
        Me.AgricultureTextBox.Location = New System.Drawing.Point(678, 91)
        Me.AgricultureTextBox.Name = "AgricultureTextBox"
        Me.AgricultureTextBox.Size = New System.Drawing.Size(100, 20)
        Me.AgricultureTextBox.TabIndex = 210
        '
        'ComputerTextBox
        '
        Me.ComputerTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ComputerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "computer", True))
        Me.ComputerTextBox.Location = New System.Drawing.Point(668, 99)
        Me.ComputerTextBox.Name = "ComputerTextBox"
        Me.ComputerTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ComputerTextBox.TabIndex = 212
        '
        'Oth1TextBox
        '
        Me.Oth1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth1", True))
        Me.Oth1TextBox.Location = New System.Drawing.Point(672, 109)
        Me.Oth1TextBox.Name = "Oth1TextBox"
        Me.Oth1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth1TextBox.TabIndex = 214
        '
        'Oth2TextBox
        '
        Me.Oth2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth2", True))
        Me.Oth2TextBox.Location = New System.Drawing.Point(668, 83)
        Me.Oth2TextBox.Name = "Oth2TextBox"
        Me.Oth2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth2TextBox.TabIndex = 216
        '
        'Oth3TextBox
        '
        Me.Oth3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth3", True))
        Me.Oth3TextBox.Location = New System.Drawing.Point(668, 89)
        Me.Oth3TextBox.Name = "Oth3TextBox"
        Me.Oth3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth3TextBox.TabIndex = 218
        '
        'Oth4TextBox
        '
        Me.Oth4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth4", True))
        Me.Oth4TextBox.Location = New System.Drawing.Point(668, 106)
        Me.Oth4TextBox.Name = "Oth4TextBox"
        Me.Oth4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth4TextBox.TabIndex = 220
        '
        'Oth5TextBox
        '
        Me.Oth5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth5", True))
        Me.Oth5TextBox.Location = New System.Drawing.Point(678, 83)
        Me.Oth5TextBox.Name = "Oth5TextBox"
        Me.Oth5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth5TextBox.TabIndex = 222
        '
        'Oth6TextBox
        '
        Me.Oth6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth6", True))
        Me.Oth6TextBox.Location = New System.Drawing.Point(668, 106)
        Me.Oth6TextBox.Name = "Oth6TextBox"
        Me.Oth6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Oth6TextBox.TabIndex = 224
        '
        'TermsedTextBox
        '
        Me.TermsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "termsed", True))
        Me.TermsedTextBox.Location = New System.Drawing.Point(668, 97)
        Me.TermsedTextBox.Name = "TermsedTextBox"
        Me.TermsedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TermsedTextBox.TabIndex = 226
        '
        'KjhjTextBox
        '
        Me.KjhjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "kjhj", True))
        Me.KjhjTextBox.Location = New System.Drawing.Point(672, 102)
        Me.KjhjTextBox.Name = "KjhjTextBox"
        Me.KjhjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KjhjTextBox.TabIndex = 228
        '
        'Database3DataSet2
        '
        Me.Database3DataSet2.DataSetName = "Database3DataSet2"
        Me.Database3DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'VerperfBindingSource
        '
        Me.VerperfBindingSource.DataMember = "verperf"
        Me.VerperfBindingSource.DataSource = Me.Database3DataSet2
        '
        'VerperfTableAdapter
        '
        Me.VerperfTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager8
        '
        Me.TableAdapterManager8.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager8.UpdateOrder = SchoolApp.Database3DataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager8.verperfTableAdapter = Me.VerperfTableAdapter
        '
        'VerperfDataGridView
        '
        Me.VerperfDataGridView.AllowUserToAddRows = False
        Me.VerperfDataGridView.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.VerperfDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.VerperfDataGridView.AutoGenerateColumns = False
        Me.VerperfDataGridView.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.VerperfDataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VerperfDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.VerperfDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VerperfDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13})
        Me.VerperfDataGridView.DataSource = Me.VerperfBindingSource
        Me.VerperfDataGridView.Location = New System.Drawing.Point(16, 19)
        Me.VerperfDataGridView.Name = "VerperfDataGridView"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VerperfDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.VerperfDataGridView.Size = New System.Drawing.Size(389, 230)
        Me.VerperfDataGridView.TabIndex = 228
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ik1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "ADM"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "ik2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "YEAR"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "ik3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "TERM"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ik4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "NAME"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ik5"
        Me.DataGridViewTextBoxColumn5.HeaderText = "CLASS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "ik6"
        Me.DataGridViewTextBoxColumn6.HeaderText = "TOTAL"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ik7"
        Me.DataGridViewTextBoxColumn7.HeaderText = "GRADE"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "ik8"
        Me.DataGridViewTextBoxColumn8.HeaderText = "CLASS POS"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "ik9"
        Me.DataGridViewTextBoxColumn9.HeaderText = "STREAM POS"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "ik10"
        Me.DataGridViewTextBoxColumn10.HeaderText = "TEACHER COMMENTS"
        Me.DataGridViewTextBoxColumn10.MaxInputLength = 49
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "ik11"
        Me.DataGridViewTextBoxColumn11.HeaderText = "PARENT"
        Me.DataGridViewTextBoxColumn11.MaxInputLength = 49
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "ik12"
        Me.DataGridViewTextBoxColumn12.HeaderText = "ik12"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "lkjh"
        Me.DataGridViewTextBoxColumn13.HeaderText = "REF"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        '
        'Textterm
        '
        Me.Textterm.Location = New System.Drawing.Point(676, 71)
        Me.Textterm.Name = "Textterm"
        Me.Textterm.Size = New System.Drawing.Size(87, 20)
        Me.Textterm.TabIndex = 232
        '
        'Lvo1
        '
        Me.Lvo1.AutoSize = True
        Me.Lvo1.Location = New System.Drawing.Point(684, 97)
        Me.Lvo1.Name = "Lvo1"
        Me.Lvo1.Size = New System.Drawing.Size(39, 13)
        Me.Lvo1.TabIndex = 234
        Me.Lvo1.Text = "Label7"
        '
        'Lvol2
        '
        Me.Lvol2.AutoSize = True
        Me.Lvol2.Location = New System.Drawing.Point(689, 83)
        Me.Lvol2.Name = "Lvol2"
        Me.Lvol2.Size = New System.Drawing.Size(39, 13)
        Me.Lvol2.TabIndex = 235
        Me.Lvol2.Text = "Label8"
        '
        'Lvol3
        '
        Me.Lvol3.AutoSize = True
        Me.Lvol3.Location = New System.Drawing.Point(693, 79)
        Me.Lvol3.Name = "Lvol3"
        Me.Lvol3.Size = New System.Drawing.Size(39, 13)
        Me.Lvol3.TabIndex = 236
        Me.Lvol3.Text = "Label9"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(13, 236)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 243
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.VerperfDataGridView)
        Me.GroupBox5.Location = New System.Drawing.Point(167, 415)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(424, 264)
        Me.GroupBox5.TabIndex = 244
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Visible = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button7.Location = New System.Drawing.Point(169, 208)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(64, 23)
        Me.Button7.TabIndex = 230
        Me.Button7.Text = "OK"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Lmaxs
        '
        Me.Lmaxs.AutoSize = True
        Me.Lmaxs.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lmaxs.Location = New System.Drawing.Point(523, 307)
        Me.Lmaxs.Name = "Lmaxs"
        Me.Lmaxs.Size = New System.Drawing.Size(0, 13)
        Me.Lmaxs.TabIndex = 245
        '
        'Lsta
        '
        Me.Lsta.AutoSize = True
        Me.Lsta.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lsta.Location = New System.Drawing.Point(757, 324)
        Me.Lsta.Name = "Lsta"
        Me.Lsta.Size = New System.Drawing.Size(39, 13)
        Me.Lsta.TabIndex = 246
        Me.Lsta.Text = "Label8"
        '
        'Lstb
        '
        Me.Lstb.AutoSize = True
        Me.Lstb.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lstb.Location = New System.Drawing.Point(759, 333)
        Me.Lstb.Name = "Lstb"
        Me.Lstb.Size = New System.Drawing.Size(39, 13)
        Me.Lstb.TabIndex = 247
        Me.Lstb.Text = "Label9"
        '
        'Lstc
        '
        Me.Lstc.AutoSize = True
        Me.Lstc.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lstc.Location = New System.Drawing.Point(729, 342)
        Me.Lstc.Name = "Lstc"
        Me.Lstc.Size = New System.Drawing.Size(39, 13)
        Me.Lstc.TabIndex = 248
        Me.Lstc.Text = "Label8"
        '
        'Lstd
        '
        Me.Lstd.AutoSize = True
        Me.Lstd.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lstd.Location = New System.Drawing.Point(757, 307)
        Me.Lstd.Name = "Lstd"
        Me.Lstd.Size = New System.Drawing.Size(39, 13)
        Me.Lstd.TabIndex = 249
        Me.Lstd.Text = "Label8"
        '
        'Lste
        '
        Me.Lste.AutoSize = True
        Me.Lste.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lste.Location = New System.Drawing.Point(689, 331)
        Me.Lste.Name = "Lste"
        Me.Lste.Size = New System.Drawing.Size(39, 13)
        Me.Lste.TabIndex = 250
        Me.Lste.Text = "Label8"
        '
        'Lstf
        '
        Me.Lstf.AutoSize = True
        Me.Lstf.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lstf.Location = New System.Drawing.Point(668, 327)
        Me.Lstf.Name = "Lstf"
        Me.Lstf.Size = New System.Drawing.Size(39, 13)
        Me.Lstf.TabIndex = 251
        Me.Lstf.Text = "Label8"
        '
        'Lclasscha
        '
        Me.Lclasscha.AutoSize = True
        Me.Lclasscha.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lclasscha.Location = New System.Drawing.Point(739, 311)
        Me.Lclasscha.Name = "Lclasscha"
        Me.Lclasscha.Size = New System.Drawing.Size(39, 13)
        Me.Lclasscha.TabIndex = 252
        Me.Lclasscha.Text = "Label8"
        '
        'Lchyear
        '
        Me.Lchyear.AutoSize = True
        Me.Lchyear.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Lchyear.Location = New System.Drawing.Point(693, 320)
        Me.Lchyear.Name = "Lchyear"
        Me.Lchyear.Size = New System.Drawing.Size(39, 13)
        Me.Lchyear.TabIndex = 253
        Me.Lchyear.Text = "Label8"
        '
        'Laben
        '
        Me.Laben.AutoSize = True
        Me.Laben.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Laben.Location = New System.Drawing.Point(675, 333)
        Me.Laben.Name = "Laben"
        Me.Laben.Size = New System.Drawing.Size(39, 13)
        Me.Laben.TabIndex = 254
        Me.Laben.Text = "Label8"
        '
        'Labelm
        '
        Me.Labelm.AutoSize = True
        Me.Labelm.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Labelm.Location = New System.Drawing.Point(693, 323)
        Me.Labelm.Name = "Labelm"
        Me.Labelm.Size = New System.Drawing.Size(39, 13)
        Me.Labelm.TabIndex = 255
        Me.Labelm.Text = "Label8"
        '
        'Database1DataSet3
        '
        Me.Database1DataSet3.DataSetName = "Database1DataSet3"
        Me.Database1DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SphotBindingSource
        '
        Me.SphotBindingSource.DataMember = "sphot"
        Me.SphotBindingSource.DataSource = Me.Database1DataSet3
        '
        'SphotTableAdapter
        '
        Me.SphotTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager9
        '
        Me.TableAdapterManager9.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager9.sphotTableAdapter = Me.SphotTableAdapter
        Me.TableAdapterManager9.UpdateOrder = SchoolApp.Database1DataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SphotDataGridView
        '
        ' No new row: under Mono a grid with an empty new row shows none of the rows filled later.
        Me.SphotDataGridView.AllowUserToAddRows = False
        Me.SphotDataGridView.AutoGenerateColumns = False
        Me.SphotDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SphotDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn14, Me.DataGridViewImageColumn1, Me.DataGridViewTextBoxColumn15})
        Me.SphotDataGridView.DataSource = Me.SphotBindingSource
        Me.SphotDataGridView.Location = New System.Drawing.Point(641, 263)
        Me.SphotDataGridView.Name = "SphotDataGridView"
        Me.SphotDataGridView.Size = New System.Drawing.Size(149, 103)
        Me.SphotDataGridView.TabIndex = 255
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "idf"
        Me.DataGridViewTextBoxColumn14.HeaderText = "idf"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "spics"
        Me.DataGridViewImageColumn1.HeaderText = "spics"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "rtpi"
        Me.DataGridViewTextBoxColumn15.HeaderText = "rtpi"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        '
        'IdfTextBox
        '
        Me.IdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SphotBindingSource, "idf", True))
        Me.IdfTextBox.Location = New System.Drawing.Point(655, 273)
        Me.IdfTextBox.Name = "IdfTextBox"
        Me.IdfTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdfTextBox.TabIndex = 256
        '
        'SpicsPictureBox
        '
        Me.SpicsPictureBox.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.SphotBindingSource, "spics", True))
        Me.SpicsPictureBox.Location = New System.Drawing.Point(796, 287)
        Me.SpicsPictureBox.Name = "SpicsPictureBox"
        Me.SpicsPictureBox.Size = New System.Drawing.Size(59, 50)
        Me.SpicsPictureBox.TabIndex = 258
        Me.SpicsPictureBox.TabStop = False
        '
        'RtpiTextBox
        '
        Me.RtpiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SphotBindingSource, "rtpi", True))
        Me.RtpiTextBox.Location = New System.Drawing.Point(653, 317)
        Me.RtpiTextBox.Name = "RtpiTextBox"
        Me.RtpiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RtpiTextBox.TabIndex = 260
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(588, 245)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(295, 151)
        Me.Panel2.TabIndex = 261
        '
        'TexaminTableAdapter
        '
        Me.TexaminTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager10
        '
        Me.TableAdapterManager10.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager10.texaminTableAdapter = Me.TexaminTableAdapter
        Me.TableAdapterManager10.UpdateOrder = SchoolApp.Database3DataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.GroupBox8)
        Me.GroupBox6.Controls.Add(Me.CheckBox1)
        Me.GroupBox6.Controls.Add(Me.DataGridView2)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.DataGridView1)
        Me.GroupBox6.Controls.Add(Me.ComboBox7)
        Me.GroupBox6.Controls.Add(Me.Tm8)
        Me.GroupBox6.Controls.Add(Me.Tm7)
        Me.GroupBox6.Controls.Add(Me.Tm6)
        Me.GroupBox6.Controls.Add(Me.Tm5)
        Me.GroupBox6.Controls.Add(Me.Tm4)
        Me.GroupBox6.Controls.Add(Me.Tm3)
        Me.GroupBox6.Controls.Add(Me.Tm2)
        Me.GroupBox6.Controls.Add(Me.Tm1)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.RadioButton11)
        Me.GroupBox6.Controls.Add(Me.RadioButton10)
        Me.GroupBox6.Controls.Add(Me.RadioButton9)
        Me.GroupBox6.Controls.Add(Me.RadioButton8)
        Me.GroupBox6.Controls.Add(Me.RadioButton7)
        Me.GroupBox6.Controls.Add(Me.RadioButton6)
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Button8)
        Me.GroupBox6.Controls.Add(Me.TextBox5)
        Me.GroupBox6.Controls.Add(Me.TextBox4)
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Location = New System.Drawing.Point(167, 42)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(785, 626)
        Me.GroupBox6.TabIndex = 262
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label11.Location = New System.Drawing.Point(715, 14)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 13)
        Me.Label11.TabIndex = 301
        Me.Label11.Text = "Login"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RadioButton20)
        Me.GroupBox8.Controls.Add(Me.Label10)
        Me.GroupBox8.Controls.Add(Me.CheckBox2)
        Me.GroupBox8.Controls.Add(Me.RadioButton19)
        Me.GroupBox8.Controls.Add(Me.Label9)
        Me.GroupBox8.Controls.Add(Me.RadioButton18)
        Me.GroupBox8.Controls.Add(Me.RadioButton17)
        Me.GroupBox8.Controls.Add(Me.RadioButton16)
        Me.GroupBox8.Controls.Add(Me.RadioButton15)
        Me.GroupBox8.Controls.Add(Me.RadioButton14)
        Me.GroupBox8.Controls.Add(Me.RadioButton13)
        Me.GroupBox8.Location = New System.Drawing.Point(274, 121)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(261, 219)
        Me.GroupBox8.TabIndex = 299
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Visible = False
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(7, 172)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(127, 17)
        Me.RadioButton20.TabIndex = 301
        Me.RadioButton20.Text = "Paste FEE BALANCE"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Label10.Location = New System.Drawing.Point(90, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(33, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Login"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(42, 196)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox2.TabIndex = 300
        Me.CheckBox2.Text = "CANCEL"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(7, 149)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(208, 17)
        Me.RadioButton19.TabIndex = 7
        Me.RadioButton19.Text = "Paste at student's KCPE marks column"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(39, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(118, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "PLEASE SELECT ONE"
        Me.ToolTip1.SetToolTip(Me.Label9, "Select below only one operation at a time")
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(7, 126)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(219, 17)
        Me.RadioButton18.TabIndex = 5
        Me.RadioButton18.Text = "Paste at  student's Parent Names column"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(7, 109)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(180, 17)
        Me.RadioButton17.TabIndex = 4
        Me.RadioButton17.Text = "Paste at student's House column"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(7, 88)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(173, 17)
        Me.RadioButton16.TabIndex = 3
        Me.RadioButton16.Text = "Paste at students Clubs column"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(7, 68)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(185, 17)
        Me.RadioButton15.TabIndex = 2
        Me.RadioButton15.Text = "Paste at name of students column"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(7, 47)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(192, 17)
        Me.RadioButton14.TabIndex = 1
        Me.RadioButton14.Text = "Paste at gender of students column"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(7, 29)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(220, 17)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.Text = "Paste new students Adm no, Names e.t.c"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Enabled = False
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(474, 14)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(252, 17)
        Me.CheckBox1.TabIndex = 298
        Me.CheckBox1.Text = "PASTE TABLE DATA from Word or Excel sheet"
        Me.ToolTip1.SetToolTip(Me.CheckBox1, "Transfer data in table format only from excel or word document")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridView2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(6, 84)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView2.Size = New System.Drawing.Size(757, 536)
        Me.DataGridView2.TabIndex = 296
        Me.DataGridView2.Visible = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button13.Location = New System.Drawing.Point(484, 39)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.TabIndex = 297
        Me.Button13.Text = "PASTE"
        Me.Button13.UseVisualStyleBackColor = False
        Me.Button13.Visible = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button12.Location = New System.Drawing.Point(574, 40)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 296
        Me.Button12.Text = "SAVE"
        Me.Button12.UseVisualStyleBackColor = False
        Me.Button12.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.DataGridView1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(13, 84)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.Size = New System.Drawing.Size(750, 536)
        Me.DataGridView1.TabIndex = 114
        '
        'ComboBox7
        '
        Me.ComboBox7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ComboBox7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"F1", "F2", "F3", "F4", "F5", "F6"})
        Me.ComboBox7.Location = New System.Drawing.Point(20, 33)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(76, 28)
        Me.ComboBox7.TabIndex = 104
        Me.ComboBox7.Text = "CLASS"
        '
        'Tm8
        '
        Me.Tm8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm8.Location = New System.Drawing.Point(50, 40)
        Me.Tm8.Name = "Tm8"
        Me.Tm8.Size = New System.Drawing.Size(26, 13)
        Me.Tm8.TabIndex = 113
        '
        'Tm7
        '
        Me.Tm7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm7.Location = New System.Drawing.Point(44, 42)
        Me.Tm7.Name = "Tm7"
        Me.Tm7.Size = New System.Drawing.Size(29, 13)
        Me.Tm7.TabIndex = 112
        '
        'Tm6
        '
        Me.Tm6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm6.Location = New System.Drawing.Point(34, 43)
        Me.Tm6.Name = "Tm6"
        Me.Tm6.Size = New System.Drawing.Size(26, 13)
        Me.Tm6.TabIndex = 111
        '
        'Tm5
        '
        Me.Tm5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm5.Location = New System.Drawing.Point(47, 40)
        Me.Tm5.Name = "Tm5"
        Me.Tm5.Size = New System.Drawing.Size(33, 13)
        Me.Tm5.TabIndex = 110
        '
        'Tm4
        '
        Me.Tm4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm4.Location = New System.Drawing.Point(41, 40)
        Me.Tm4.Name = "Tm4"
        Me.Tm4.Size = New System.Drawing.Size(32, 13)
        Me.Tm4.TabIndex = 109
        '
        'Tm3
        '
        Me.Tm3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm3.Location = New System.Drawing.Point(34, 40)
        Me.Tm3.Name = "Tm3"
        Me.Tm3.Size = New System.Drawing.Size(34, 13)
        Me.Tm3.TabIndex = 108
        '
        'Tm2
        '
        Me.Tm2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm2.Location = New System.Drawing.Point(34, 40)
        Me.Tm2.Name = "Tm2"
        Me.Tm2.Size = New System.Drawing.Size(27, 13)
        Me.Tm2.TabIndex = 107
        '
        'Tm1
        '
        Me.Tm1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tm1.Location = New System.Drawing.Point(28, 41)
        Me.Tm1.Name = "Tm1"
        Me.Tm1.Size = New System.Drawing.Size(35, 13)
        Me.Tm1.TabIndex = 106
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button10.Location = New System.Drawing.Point(484, 40)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 105
        Me.Button10.Text = "EXPORT"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(293, 58)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton11.TabIndex = 8
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "RadioButton11"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(293, 35)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton10.TabIndex = 7
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "RadioButton10"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(293, 14)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton9.TabIndex = 6
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "RadioButton9"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(130, 58)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton8.TabIndex = 5
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "RadioButton8"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(130, 35)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "RadioButton7"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(130, 13)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(90, 17)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "RadioButton6"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button9.Location = New System.Drawing.Point(574, 41)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "SAVE"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button8.Location = New System.Drawing.Point(673, 41)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 1
        Me.Button8.Text = "QUIT"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(445, 180)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 11
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(589, 173)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 10
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(490, 147)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 9
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button11)
        Me.GroupBox7.Controls.Add(Me.TextBox6)
        Me.GroupBox7.Controls.Add(Me.Label8)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 302)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(143, 100)
        Me.GroupBox7.TabIndex = 114
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Visible = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(36, 67)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "Enter"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(20, 39)
        Me.TextBox6.MaxLength = 20
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(43)
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(30, 19)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Login password"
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
        'TableAdapterManager11
        '
        Me.TableAdapterManager11.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager11.remembTableAdapter = Me.RemembTableAdapter
        Me.TableAdapterManager11.UpdateOrder = SchoolApp.Database3DataSet4TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Cave1TextBox
        '
        Me.Cave1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave1", True))
        Me.Cave1TextBox.Location = New System.Drawing.Point(79, 432)
        Me.Cave1TextBox.Name = "Cave1TextBox"
        Me.Cave1TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave1TextBox.TabIndex = 263
        '
        'Cave2TextBox
        '
        Me.Cave2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave2", True))
        Me.Cave2TextBox.Location = New System.Drawing.Point(79, 458)
        Me.Cave2TextBox.Name = "Cave2TextBox"
        Me.Cave2TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave2TextBox.TabIndex = 265
        '
        'Cave3TextBox
        '
        Me.Cave3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave3", True))
        Me.Cave3TextBox.Location = New System.Drawing.Point(79, 484)
        Me.Cave3TextBox.Name = "Cave3TextBox"
        Me.Cave3TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave3TextBox.TabIndex = 267
        '
        'Cave4TextBox
        '
        Me.Cave4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave4", True))
        Me.Cave4TextBox.Location = New System.Drawing.Point(70, 510)
        Me.Cave4TextBox.Name = "Cave4TextBox"
        Me.Cave4TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave4TextBox.TabIndex = 269
        '
        'Cave5TextBox
        '
        Me.Cave5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave5", True))
        Me.Cave5TextBox.Location = New System.Drawing.Point(79, 458)
        Me.Cave5TextBox.Name = "Cave5TextBox"
        Me.Cave5TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave5TextBox.TabIndex = 271
        '
        'Cave6TextBox
        '
        Me.Cave6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "cave6", True))
        Me.Cave6TextBox.Location = New System.Drawing.Point(79, 458)
        Me.Cave6TextBox.Name = "Cave6TextBox"
        Me.Cave6TextBox.Size = New System.Drawing.Size(53, 20)
        Me.Cave6TextBox.TabIndex = 273
        '
        'CatotTextBox
        '
        Me.CatotTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "catot", True))
        Me.CatotTextBox.Location = New System.Drawing.Point(79, 484)
        Me.CatotTextBox.Name = "CatotTextBox"
        Me.CatotTextBox.Size = New System.Drawing.Size(53, 20)
        Me.CatotTextBox.TabIndex = 275
        '
        'EtotalTextBox
        '
        Me.EtotalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "etotal", True))
        Me.EtotalTextBox.Location = New System.Drawing.Point(79, 458)
        Me.EtotalTextBox.Name = "EtotalTextBox"
        Me.EtotalTextBox.Size = New System.Drawing.Size(53, 20)
        Me.EtotalTextBox.TabIndex = 277
        '
        'JamssTextBox
        '
        Me.JamssTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "jamss", True))
        Me.JamssTextBox.Location = New System.Drawing.Point(79, 458)
        Me.JamssTextBox.Name = "JamssTextBox"
        Me.JamssTextBox.Size = New System.Drawing.Size(53, 20)
        Me.JamssTextBox.TabIndex = 279
        '
        'BgftTextBox
        '
        Me.BgftTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RemembBindingSource, "bgft", True))
        Me.BgftTextBox.Location = New System.Drawing.Point(79, 458)
        Me.BgftTextBox.Name = "BgftTextBox"
        Me.BgftTextBox.Size = New System.Drawing.Size(53, 20)
        Me.BgftTextBox.TabIndex = 281
        '
        'Database4DataSet2
        '
        Me.Database4DataSet2.DataSetName = "Database4DataSet2"
        Me.Database4DataSet2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroveinBindingSource
        '
        Me.GroveinBindingSource.DataMember = "grovein"
        Me.GroveinBindingSource.DataSource = Me.Database4DataSet2
        '
        'GroveinTableAdapter
        '
        Me.GroveinTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager12
        '
        Me.TableAdapterManager12.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager12.groveinTableAdapter = Me.GroveinTableAdapter
        Me.TableAdapterManager12.UpdateOrder = SchoolApp.Database4DataSet2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Vgd1TextBox
        '
        Me.Vgd1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd1", True))
        Me.Vgd1TextBox.Location = New System.Drawing.Point(39, 412)
        Me.Vgd1TextBox.Name = "Vgd1TextBox"
        Me.Vgd1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd1TextBox.TabIndex = 282
        '
        'Vgd2TextBox
        '
        Me.Vgd2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd2", True))
        Me.Vgd2TextBox.Location = New System.Drawing.Point(39, 438)
        Me.Vgd2TextBox.Name = "Vgd2TextBox"
        Me.Vgd2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd2TextBox.TabIndex = 284
        '
        'Vgd3TextBox
        '
        Me.Vgd3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd3", True))
        Me.Vgd3TextBox.Location = New System.Drawing.Point(39, 464)
        Me.Vgd3TextBox.Name = "Vgd3TextBox"
        Me.Vgd3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd3TextBox.TabIndex = 286
        '
        'Vgd4TextBox
        '
        Me.Vgd4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd4", True))
        Me.Vgd4TextBox.Location = New System.Drawing.Point(39, 490)
        Me.Vgd4TextBox.Name = "Vgd4TextBox"
        Me.Vgd4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd4TextBox.TabIndex = 288
        '
        'Vgd5TextBox
        '
        Me.Vgd5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd5", True))
        Me.Vgd5TextBox.Location = New System.Drawing.Point(39, 516)
        Me.Vgd5TextBox.Name = "Vgd5TextBox"
        Me.Vgd5TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd5TextBox.TabIndex = 290
        '
        'Vgd6TextBox
        '
        Me.Vgd6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vgd6", True))
        Me.Vgd6TextBox.Location = New System.Drawing.Point(39, 542)
        Me.Vgd6TextBox.Name = "Vgd6TextBox"
        Me.Vgd6TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Vgd6TextBox.TabIndex = 292
        '
        'VkjhhTextBox
        '
        Me.VkjhhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GroveinBindingSource, "vkjhh", True))
        Me.VkjhhTextBox.Location = New System.Drawing.Point(39, 568)
        Me.VkjhhTextBox.Name = "VkjhhTextBox"
        Me.VkjhhTextBox.Size = New System.Drawing.Size(100, 20)
        Me.VkjhhTextBox.TabIndex = 294
        '
        'Tqwe
        '
        Me.Tqwe.Location = New System.Drawing.Point(23, 230)
        Me.Tqwe.Name = "Tqwe"
        Me.Tqwe.Size = New System.Drawing.Size(100, 20)
        Me.Tqwe.TabIndex = 295
        '
        'frmMain
        '
        Me.AcceptButton = Me.btexam
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(1020, 715)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.IdfTextBox)
        Me.Controls.Add(Me.SpicsPictureBox)
        Me.Controls.Add(Me.RtpiTextBox)
        Me.Controls.Add(Me.SphotDataGridView)
        Me.Controls.Add(Me.Labelm)
        Me.Controls.Add(Me.Laben)
        Me.Controls.Add(Me.Lchyear)
        Me.Controls.Add(Me.Lclasscha)
        Me.Controls.Add(Me.Lstf)
        Me.Controls.Add(Me.Lste)
        Me.Controls.Add(Me.Lstd)
        Me.Controls.Add(Me.Lstc)
        Me.Controls.Add(Me.Lstb)
        Me.Controls.Add(Me.Lsta)
        Me.Controls.Add(Me.Lmaxs)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Lvol3)
        Me.Controls.Add(Me.Lvol2)
        Me.Controls.Add(Me.Lvo1)
        Me.Controls.Add(Me.Textterm)
        Me.Controls.Add(Me.MathsTextBox)
        Me.Controls.Add(Me.EnglishTextBox)
        Me.Controls.Add(Me.KiswahiliTextBox)
        Me.Controls.Add(Me.ChemistryTextBox)
        Me.Controls.Add(Me.BiologyTextBox)
        Me.Controls.Add(Me.PhysicsTextBox)
        Me.Controls.Add(Me.GeographyTextBox)
        Me.Controls.Add(Me.HistoryTextBox)
        Me.Controls.Add(Me.ReligionTextBox)
        Me.Controls.Add(Me.BusinessTextBox)
        Me.Controls.Add(Me.AgricultureTextBox)
        Me.Controls.Add(Me.ComputerTextBox)
        Me.Controls.Add(Me.Oth1TextBox)
        Me.Controls.Add(Me.Oth2TextBox)
        Me.Controls.Add(Me.Oth3TextBox)
        Me.Controls.Add(Me.Oth4TextBox)
        Me.Controls.Add(Me.Oth5TextBox)
        Me.Controls.Add(Me.Oth6TextBox)
        Me.Controls.Add(Me.TermsedTextBox)
        Me.Controls.Add(Me.KjhjTextBox)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Lnewte)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Bphoto)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Labyer)
        Me.Controls.Add(Me.Labeterm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PdeleteTextBox)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.dgPupils)
        Me.Controls.Add(Me.btnShowDetail)
        Me.Controls.Add(Me.btnLoad)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.IdTextBox)
        Me.Controls.Add(Me.IdsTextBox)
        Me.Controls.Add(Me.YreTextBox)
        Me.Controls.Add(Me.FromsTextBox)
        Me.Controls.Add(Me.IdTextBox1)
        Me.Controls.Add(Me.TerTextBox)
        Me.Controls.Add(Me.YrsTextBox)
        Me.Controls.Add(Me.IdesTextBox)
        Me.Controls.Add(Me.BTextBox)
        Me.Controls.Add(Me.PolkTextBox)
        Me.Controls.Add(Me.KpkTextBox)
        Me.Controls.Add(Me.QtTextBox)
        Me.Controls.Add(Me.TimsTextBox)
        Me.Controls.Add(Me.St1TextBox)
        Me.Controls.Add(Me.St2TextBox)
        Me.Controls.Add(Me.St3TextBox)
        Me.Controls.Add(Me.St4TextBox)
        Me.Controls.Add(Me.St5TextBox)
        Me.Controls.Add(Me.St6TextBox)
        Me.Controls.Add(Me.St7TextBox)
        Me.Controls.Add(Me.St8TextBox)
        Me.Controls.Add(Me.ZvTextBox)
        Me.Controls.Add(Me.ManagepTextBox)
        Me.Controls.Add(Me.PasswordTextBox)
        Me.Controls.Add(Me.ImagPictureBox)
        Me.Controls.Add(Me.CloveTextBox)
        Me.Controls.Add(Me.RiverTextBox)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.BgftTextBox)
        Me.Controls.Add(Me.Cave1TextBox)
        Me.Controls.Add(Me.Cave2TextBox)
        Me.Controls.Add(Me.Cave3TextBox)
        Me.Controls.Add(Me.Cave5TextBox)
        Me.Controls.Add(Me.Cave6TextBox)
        Me.Controls.Add(Me.CatotTextBox)
        Me.Controls.Add(Me.EtotalTextBox)
        Me.Controls.Add(Me.JamssTextBox)
        Me.Controls.Add(Me.Cave4TextBox)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Vgd1TextBox)
        Me.Controls.Add(Me.Vgd2TextBox)
        Me.Controls.Add(Me.Vgd3TextBox)
        Me.Controls.Add(Me.Vgd4TextBox)
        Me.Controls.Add(Me.Vgd5TextBox)
        Me.Controls.Add(Me.Vgd6TextBox)
        Me.Controls.Add(Me.VkjhhTextBox)
        Me.Controls.Add(Me.Tqwe)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Teacher Reportcard Pro-RTP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dgPupils, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.Database2DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResetpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PostedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReembBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InformaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database1DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WnformaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database2DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VeriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TexaminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TsubjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerperfBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VerperfDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.Database1DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SphotBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SphotDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpicsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.Database3DataSet4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RemembBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database4DataSet2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroveinBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
