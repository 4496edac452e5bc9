<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ALabel As System.Windows.Forms.Label
        Dim AminusLabel As System.Windows.Forms.Label
        Dim BplusLabel As System.Windows.Forms.Label
        Dim BLabel As System.Windows.Forms.Label
        Dim BminusLabel As System.Windows.Forms.Label
        Dim CplusLabel As System.Windows.Forms.Label
        Dim CLabel As System.Windows.Forms.Label
        Dim CminusLabel As System.Windows.Forms.Label
        Dim DplusLabel As System.Windows.Forms.Label
        Dim DLabel As System.Windows.Forms.Label
        Dim DminusLabel As System.Windows.Forms.Label
        Dim ELabel As System.Windows.Forms.Label
        Dim KALabel As System.Windows.Forms.Label
        Dim KAminusLabel As System.Windows.Forms.Label
        Dim KBplusLabel As System.Windows.Forms.Label
        Dim KBLabel As System.Windows.Forms.Label
        Dim KBminusLabel As System.Windows.Forms.Label
        Dim KCplusLabel As System.Windows.Forms.Label
        Dim KCLabel As System.Windows.Forms.Label
        Dim KCminusLabel As System.Windows.Forms.Label
        Dim KDplusLabel As System.Windows.Forms.Label
        Dim KDLabel As System.Windows.Forms.Label
        Dim KDminusLabel As System.Windows.Forms.Label
        Dim KELabel As System.Windows.Forms.Label
        Dim MathsLabel As System.Windows.Forms.Label
        Dim EnglishLabel As System.Windows.Forms.Label
        Dim KiswahiliLabel As System.Windows.Forms.Label
        Dim ChemistryLabel As System.Windows.Forms.Label
        Dim BiologyLabel As System.Windows.Forms.Label
        Dim PhysicsLabel As System.Windows.Forms.Label
        Dim GeographyLabel As System.Windows.Forms.Label
        Dim HistoryLabel As System.Windows.Forms.Label
        Dim ReligionLabel As System.Windows.Forms.Label
        Dim BusinessLabel As System.Windows.Forms.Label
        Dim AgricultureLabel As System.Windows.Forms.Label
        Dim ComputerLabel As System.Windows.Forms.Label
        Dim Oth1Label As System.Windows.Forms.Label
        Dim Oth2Label As System.Windows.Forms.Label
        Dim Oth3Label As System.Windows.Forms.Label
        Dim Oth4Label As System.Windows.Forms.Label
        Dim Oth5Label As System.Windows.Forms.Label
        Dim Oth6Label As System.Windows.Forms.Label
        Dim TermsedLabel As System.Windows.Forms.Label
        Dim KjhjLabel As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Exa1Label As System.Windows.Forms.Label
        Dim Exa2Label As System.Windows.Forms.Label
        Dim Exa3Label As System.Windows.Forms.Label
        Dim Exa4Label As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Database2DataSet1 = New SchoolApp.Database2DataSet1()
        Me.MentsaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MentsaTableAdapter = New SchoolApp.Database2DataSet1TableAdapters.mentsaTableAdapter()
        Me.TableAdapterManager = New SchoolApp.Database2DataSet1TableAdapters.TableAdapterManager()
        Me.ATextBox = New System.Windows.Forms.TextBox()
        Me.AminusTextBox = New System.Windows.Forms.TextBox()
        Me.BplusTextBox = New System.Windows.Forms.TextBox()
        Me.BTextBox = New System.Windows.Forms.TextBox()
        Me.BminusTextBox = New System.Windows.Forms.TextBox()
        Me.CplusTextBox = New System.Windows.Forms.TextBox()
        Me.CTextBox = New System.Windows.Forms.TextBox()
        Me.CminusTextBox = New System.Windows.Forms.TextBox()
        Me.DplusTextBox = New System.Windows.Forms.TextBox()
        Me.DTextBox = New System.Windows.Forms.TextBox()
        Me.DminusTextBox = New System.Windows.Forms.TextBox()
        Me.ETextBox = New System.Windows.Forms.TextBox()
        Me.KATextBox = New System.Windows.Forms.TextBox()
        Me.KAminusTextBox = New System.Windows.Forms.TextBox()
        Me.KBplusTextBox = New System.Windows.Forms.TextBox()
        Me.KBTextBox = New System.Windows.Forms.TextBox()
        Me.KBminusTextBox = New System.Windows.Forms.TextBox()
        Me.KCplusTextBox = New System.Windows.Forms.TextBox()
        Me.KCTextBox = New System.Windows.Forms.TextBox()
        Me.KCminusTextBox = New System.Windows.Forms.TextBox()
        Me.KDplusTextBox = New System.Windows.Forms.TextBox()
        Me.KDTextBox = New System.Windows.Forms.TextBox()
        Me.KDminusTextBox = New System.Windows.Forms.TextBox()
        Me.KETextBox = New System.Windows.Forms.TextBox()
        Me.NoprTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Database3DataSet1 = New SchoolApp.Database3DataSet1()
        Me.TsubjectsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TsubjectsTableAdapter = New SchoolApp.Database3DataSet1TableAdapters.tsubjectsTableAdapter()
        Me.TableAdapterManager1 = New SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager()
        Me.MathsTextBox = New System.Windows.Forms.TextBox()
        Me.EnglishTextBox = New System.Windows.Forms.TextBox()
        Me.KiswahiliTextBox = New System.Windows.Forms.TextBox()
        Me.ChemistryTextBox = New System.Windows.Forms.TextBox()
        Me.BiologyTextBox = New System.Windows.Forms.TextBox()
        Me.PhysicsTextBox = New System.Windows.Forms.TextBox()
        Me.GeographyTextBox = New System.Windows.Forms.TextBox()
        Me.HistoryTextBox = New System.Windows.Forms.TextBox()
        Me.ReligionTextBox = New System.Windows.Forms.TextBox()
        Me.BusinessTextBox = New System.Windows.Forms.TextBox()
        Me.AgricultureTextBox = New System.Windows.Forms.TextBox()
        Me.ComputerTextBox = New System.Windows.Forms.TextBox()
        Me.Oth1TextBox = New System.Windows.Forms.TextBox()
        Me.Oth2TextBox = New System.Windows.Forms.TextBox()
        Me.Oth3TextBox = New System.Windows.Forms.TextBox()
        Me.Oth4TextBox = New System.Windows.Forms.TextBox()
        Me.Oth5TextBox = New System.Windows.Forms.TextBox()
        Me.Oth6TextBox = New System.Windows.Forms.TextBox()
        Me.TermsedTextBox = New System.Windows.Forms.TextBox()
        Me.KjhjTextBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Database3DataSet3 = New SchoolApp.Database3DataSet3()
        Me.TexaminBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TexaminTableAdapter = New SchoolApp.Database3DataSet3TableAdapters.texaminTableAdapter()
        Me.TableAdapterManager2 = New SchoolApp.Database3DataSet3TableAdapters.TableAdapterManager()
        Me.Exa1TextBox = New System.Windows.Forms.TextBox()
        Me.Exa2TextBox = New System.Windows.Forms.TextBox()
        Me.Exa3TextBox = New System.Windows.Forms.TextBox()
        Me.Exa4TextBox = New System.Windows.Forms.TextBox()
        Me.BgfhTextBox = New System.Windows.Forms.TextBox()
        Me.TextB1 = New System.Windows.Forms.TextBox()
        Me.TexG = New System.Windows.Forms.TextBox()
        Me.Texmotto = New System.Windows.Forms.TextBox()
        Me.Tfity = New System.Windows.Forms.TextBox()
        ALabel = New System.Windows.Forms.Label()
        AminusLabel = New System.Windows.Forms.Label()
        BplusLabel = New System.Windows.Forms.Label()
        BLabel = New System.Windows.Forms.Label()
        BminusLabel = New System.Windows.Forms.Label()
        CplusLabel = New System.Windows.Forms.Label()
        CLabel = New System.Windows.Forms.Label()
        CminusLabel = New System.Windows.Forms.Label()
        DplusLabel = New System.Windows.Forms.Label()
        DLabel = New System.Windows.Forms.Label()
        DminusLabel = New System.Windows.Forms.Label()
        ELabel = New System.Windows.Forms.Label()
        KALabel = New System.Windows.Forms.Label()
        KAminusLabel = New System.Windows.Forms.Label()
        KBplusLabel = New System.Windows.Forms.Label()
        KBLabel = New System.Windows.Forms.Label()
        KBminusLabel = New System.Windows.Forms.Label()
        KCplusLabel = New System.Windows.Forms.Label()
        KCLabel = New System.Windows.Forms.Label()
        KCminusLabel = New System.Windows.Forms.Label()
        KDplusLabel = New System.Windows.Forms.Label()
        KDLabel = New System.Windows.Forms.Label()
        KDminusLabel = New System.Windows.Forms.Label()
        KELabel = New System.Windows.Forms.Label()
        MathsLabel = New System.Windows.Forms.Label()
        EnglishLabel = New System.Windows.Forms.Label()
        KiswahiliLabel = New System.Windows.Forms.Label()
        ChemistryLabel = New System.Windows.Forms.Label()
        BiologyLabel = New System.Windows.Forms.Label()
        PhysicsLabel = New System.Windows.Forms.Label()
        GeographyLabel = New System.Windows.Forms.Label()
        HistoryLabel = New System.Windows.Forms.Label()
        ReligionLabel = New System.Windows.Forms.Label()
        BusinessLabel = New System.Windows.Forms.Label()
        AgricultureLabel = New System.Windows.Forms.Label()
        ComputerLabel = New System.Windows.Forms.Label()
        Oth1Label = New System.Windows.Forms.Label()
        Oth2Label = New System.Windows.Forms.Label()
        Oth3Label = New System.Windows.Forms.Label()
        Oth4Label = New System.Windows.Forms.Label()
        Oth5Label = New System.Windows.Forms.Label()
        Oth6Label = New System.Windows.Forms.Label()
        TermsedLabel = New System.Windows.Forms.Label()
        KjhjLabel = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Exa1Label = New System.Windows.Forms.Label()
        Exa2Label = New System.Windows.Forms.Label()
        Exa3Label = New System.Windows.Forms.Label()
        Exa4Label = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Database2DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MentsaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TsubjectsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Database3DataSet3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TexaminBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ALabel
        '
        ALabel.AutoSize = True
        ALabel.Location = New System.Drawing.Point(24, 30)
        ALabel.Name = "ALabel"
        ALabel.Size = New System.Drawing.Size(17, 13)
        ALabel.TabIndex = 3
        ALabel.Text = "A:"
        '
        'AminusLabel
        '
        AminusLabel.AutoSize = True
        AminusLabel.Location = New System.Drawing.Point(24, 56)
        AminusLabel.Name = "AminusLabel"
        AminusLabel.Size = New System.Drawing.Size(44, 13)
        AminusLabel.TabIndex = 5
        AminusLabel.Text = "Aminus:"
        '
        'BplusLabel
        '
        BplusLabel.AutoSize = True
        BplusLabel.Location = New System.Drawing.Point(24, 82)
        BplusLabel.Name = "BplusLabel"
        BplusLabel.Size = New System.Drawing.Size(36, 13)
        BplusLabel.TabIndex = 7
        BplusLabel.Text = "Bplus:"
        '
        'BLabel
        '
        BLabel.AutoSize = True
        BLabel.Location = New System.Drawing.Point(24, 108)
        BLabel.Name = "BLabel"
        BLabel.Size = New System.Drawing.Size(17, 13)
        BLabel.TabIndex = 9
        BLabel.Text = "B:"
        '
        'BminusLabel
        '
        BminusLabel.AutoSize = True
        BminusLabel.Location = New System.Drawing.Point(24, 134)
        BminusLabel.Name = "BminusLabel"
        BminusLabel.Size = New System.Drawing.Size(44, 13)
        BminusLabel.TabIndex = 11
        BminusLabel.Text = "Bminus:"
        '
        'CplusLabel
        '
        CplusLabel.AutoSize = True
        CplusLabel.Location = New System.Drawing.Point(24, 160)
        CplusLabel.Name = "CplusLabel"
        CplusLabel.Size = New System.Drawing.Size(36, 13)
        CplusLabel.TabIndex = 13
        CplusLabel.Text = "Cplus:"
        '
        'CLabel
        '
        CLabel.AutoSize = True
        CLabel.Location = New System.Drawing.Point(24, 186)
        CLabel.Name = "CLabel"
        CLabel.Size = New System.Drawing.Size(17, 13)
        CLabel.TabIndex = 15
        CLabel.Text = "C:"
        '
        'CminusLabel
        '
        CminusLabel.AutoSize = True
        CminusLabel.Location = New System.Drawing.Point(24, 212)
        CminusLabel.Name = "CminusLabel"
        CminusLabel.Size = New System.Drawing.Size(44, 13)
        CminusLabel.TabIndex = 17
        CminusLabel.Text = "Cminus:"
        '
        'DplusLabel
        '
        DplusLabel.AutoSize = True
        DplusLabel.Location = New System.Drawing.Point(24, 238)
        DplusLabel.Name = "DplusLabel"
        DplusLabel.Size = New System.Drawing.Size(37, 13)
        DplusLabel.TabIndex = 19
        DplusLabel.Text = "Dplus:"
        '
        'DLabel
        '
        DLabel.AutoSize = True
        DLabel.Location = New System.Drawing.Point(24, 264)
        DLabel.Name = "DLabel"
        DLabel.Size = New System.Drawing.Size(18, 13)
        DLabel.TabIndex = 21
        DLabel.Text = "D:"
        '
        'DminusLabel
        '
        DminusLabel.AutoSize = True
        DminusLabel.Location = New System.Drawing.Point(24, 290)
        DminusLabel.Name = "DminusLabel"
        DminusLabel.Size = New System.Drawing.Size(45, 13)
        DminusLabel.TabIndex = 23
        DminusLabel.Text = "Dminus:"
        '
        'ELabel
        '
        ELabel.AutoSize = True
        ELabel.Location = New System.Drawing.Point(24, 316)
        ELabel.Name = "ELabel"
        ELabel.Size = New System.Drawing.Size(17, 13)
        ELabel.TabIndex = 25
        ELabel.Text = "E:"
        '
        'KALabel
        '
        KALabel.AutoSize = True
        KALabel.Location = New System.Drawing.Point(332, 30)
        KALabel.Name = "KALabel"
        KALabel.Size = New System.Drawing.Size(26, 13)
        KALabel.TabIndex = 27
        KALabel.Text = "k A:"
        '
        'KAminusLabel
        '
        KAminusLabel.AutoSize = True
        KAminusLabel.Location = New System.Drawing.Point(332, 56)
        KAminusLabel.Name = "KAminusLabel"
        KAminusLabel.Size = New System.Drawing.Size(53, 13)
        KAminusLabel.TabIndex = 29
        KAminusLabel.Text = "k Aminus:"
        '
        'KBplusLabel
        '
        KBplusLabel.AutoSize = True
        KBplusLabel.Location = New System.Drawing.Point(332, 82)
        KBplusLabel.Name = "KBplusLabel"
        KBplusLabel.Size = New System.Drawing.Size(45, 13)
        KBplusLabel.TabIndex = 31
        KBplusLabel.Text = "k Bplus:"
        '
        'KBLabel
        '
        KBLabel.AutoSize = True
        KBLabel.Location = New System.Drawing.Point(332, 108)
        KBLabel.Name = "KBLabel"
        KBLabel.Size = New System.Drawing.Size(26, 13)
        KBLabel.TabIndex = 33
        KBLabel.Text = "k B:"
        '
        'KBminusLabel
        '
        KBminusLabel.AutoSize = True
        KBminusLabel.Location = New System.Drawing.Point(332, 134)
        KBminusLabel.Name = "KBminusLabel"
        KBminusLabel.Size = New System.Drawing.Size(53, 13)
        KBminusLabel.TabIndex = 35
        KBminusLabel.Text = "k Bminus:"
        '
        'KCplusLabel
        '
        KCplusLabel.AutoSize = True
        KCplusLabel.Location = New System.Drawing.Point(332, 160)
        KCplusLabel.Name = "KCplusLabel"
        KCplusLabel.Size = New System.Drawing.Size(45, 13)
        KCplusLabel.TabIndex = 37
        KCplusLabel.Text = "k Cplus:"
        '
        'KCLabel
        '
        KCLabel.AutoSize = True
        KCLabel.Location = New System.Drawing.Point(332, 186)
        KCLabel.Name = "KCLabel"
        KCLabel.Size = New System.Drawing.Size(26, 13)
        KCLabel.TabIndex = 39
        KCLabel.Text = "k C:"
        '
        'KCminusLabel
        '
        KCminusLabel.AutoSize = True
        KCminusLabel.Location = New System.Drawing.Point(332, 212)
        KCminusLabel.Name = "KCminusLabel"
        KCminusLabel.Size = New System.Drawing.Size(53, 13)
        KCminusLabel.TabIndex = 41
        KCminusLabel.Text = "k Cminus:"
        '
        'KDplusLabel
        '
        KDplusLabel.AutoSize = True
        KDplusLabel.Location = New System.Drawing.Point(332, 238)
        KDplusLabel.Name = "KDplusLabel"
        KDplusLabel.Size = New System.Drawing.Size(46, 13)
        KDplusLabel.TabIndex = 43
        KDplusLabel.Text = "k Dplus:"
        '
        'KDLabel
        '
        KDLabel.AutoSize = True
        KDLabel.Location = New System.Drawing.Point(332, 264)
        KDLabel.Name = "KDLabel"
        KDLabel.Size = New System.Drawing.Size(27, 13)
        KDLabel.TabIndex = 45
        KDLabel.Text = "k D:"
        '
        'KDminusLabel
        '
        KDminusLabel.AutoSize = True
        KDminusLabel.Location = New System.Drawing.Point(332, 290)
        KDminusLabel.Name = "KDminusLabel"
        KDminusLabel.Size = New System.Drawing.Size(54, 13)
        KDminusLabel.TabIndex = 47
        KDminusLabel.Text = "k Dminus:"
        '
        'KELabel
        '
        KELabel.AutoSize = True
        KELabel.Location = New System.Drawing.Point(332, 316)
        KELabel.Name = "KELabel"
        KELabel.Size = New System.Drawing.Size(26, 13)
        KELabel.TabIndex = 49
        KELabel.Text = "k E:"
        '
        'MathsLabel
        '
        MathsLabel.AutoSize = True
        MathsLabel.Location = New System.Drawing.Point(12, 367)
        MathsLabel.Name = "MathsLabel"
        MathsLabel.Size = New System.Drawing.Size(13, 13)
        MathsLabel.TabIndex = 53
        MathsLabel.Text = "I:"
        '
        'EnglishLabel
        '
        EnglishLabel.AutoSize = True
        EnglishLabel.Location = New System.Drawing.Point(12, 393)
        EnglishLabel.Name = "EnglishLabel"
        EnglishLabel.Size = New System.Drawing.Size(16, 13)
        EnglishLabel.TabIndex = 55
        EnglishLabel.Text = "II:"
        '
        'KiswahiliLabel
        '
        KiswahiliLabel.AutoSize = True
        KiswahiliLabel.ForeColor = System.Drawing.Color.Red
        KiswahiliLabel.Location = New System.Drawing.Point(12, 419)
        KiswahiliLabel.Name = "KiswahiliLabel"
        KiswahiliLabel.Size = New System.Drawing.Size(19, 13)
        KiswahiliLabel.TabIndex = 57
        KiswahiliLabel.Text = "III:"
        '
        'ChemistryLabel
        '
        ChemistryLabel.AutoSize = True
        ChemistryLabel.Location = New System.Drawing.Point(12, 445)
        ChemistryLabel.Name = "ChemistryLabel"
        ChemistryLabel.Size = New System.Drawing.Size(20, 13)
        ChemistryLabel.TabIndex = 59
        ChemistryLabel.Text = "IV:"
        '
        'BiologyLabel
        '
        BiologyLabel.AutoSize = True
        BiologyLabel.Location = New System.Drawing.Point(12, 471)
        BiologyLabel.Name = "BiologyLabel"
        BiologyLabel.Size = New System.Drawing.Size(17, 13)
        BiologyLabel.TabIndex = 61
        BiologyLabel.Text = "V:"
        '
        'PhysicsLabel
        '
        PhysicsLabel.AutoSize = True
        PhysicsLabel.Location = New System.Drawing.Point(12, 497)
        PhysicsLabel.Name = "PhysicsLabel"
        PhysicsLabel.Size = New System.Drawing.Size(20, 13)
        PhysicsLabel.TabIndex = 63
        PhysicsLabel.Text = "VI:"
        '
        'GeographyLabel
        '
        GeographyLabel.AutoSize = True
        GeographyLabel.Location = New System.Drawing.Point(317, 371)
        GeographyLabel.Name = "GeographyLabel"
        GeographyLabel.Size = New System.Drawing.Size(23, 13)
        GeographyLabel.TabIndex = 65
        GeographyLabel.Text = "VII:"
        '
        'HistoryLabel
        '
        HistoryLabel.AutoSize = True
        HistoryLabel.Location = New System.Drawing.Point(317, 397)
        HistoryLabel.Name = "HistoryLabel"
        HistoryLabel.Size = New System.Drawing.Size(26, 13)
        HistoryLabel.TabIndex = 67
        HistoryLabel.Text = "VIII:"
        '
        'ReligionLabel
        '
        ReligionLabel.AutoSize = True
        ReligionLabel.Location = New System.Drawing.Point(317, 423)
        ReligionLabel.Name = "ReligionLabel"
        ReligionLabel.Size = New System.Drawing.Size(20, 13)
        ReligionLabel.TabIndex = 69
        ReligionLabel.Text = "IX:"
        '
        'BusinessLabel
        '
        BusinessLabel.AutoSize = True
        BusinessLabel.Location = New System.Drawing.Point(317, 449)
        BusinessLabel.Name = "BusinessLabel"
        BusinessLabel.Size = New System.Drawing.Size(17, 13)
        BusinessLabel.TabIndex = 71
        BusinessLabel.Text = "X:"
        '
        'AgricultureLabel
        '
        AgricultureLabel.AutoSize = True
        AgricultureLabel.Location = New System.Drawing.Point(317, 475)
        AgricultureLabel.Name = "AgricultureLabel"
        AgricultureLabel.Size = New System.Drawing.Size(20, 13)
        AgricultureLabel.TabIndex = 73
        AgricultureLabel.Text = "XI:"
        '
        'ComputerLabel
        '
        ComputerLabel.AutoSize = True
        ComputerLabel.Location = New System.Drawing.Point(317, 501)
        ComputerLabel.Name = "ComputerLabel"
        ComputerLabel.Size = New System.Drawing.Size(23, 13)
        ComputerLabel.TabIndex = 75
        ComputerLabel.Text = "XII:"
        '
        'Oth1Label
        '
        Oth1Label.AutoSize = True
        Oth1Label.Location = New System.Drawing.Point(11, 540)
        Oth1Label.Name = "Oth1Label"
        Oth1Label.Size = New System.Drawing.Size(55, 13)
        Oth1Label.TabIndex = 77
        Oth1Label.Text = "Subject 1:"
        '
        'Oth2Label
        '
        Oth2Label.AutoSize = True
        Oth2Label.Location = New System.Drawing.Point(11, 566)
        Oth2Label.Name = "Oth2Label"
        Oth2Label.Size = New System.Drawing.Size(55, 13)
        Oth2Label.TabIndex = 79
        Oth2Label.Text = "Subject 2:"
        '
        'Oth3Label
        '
        Oth3Label.AutoSize = True
        Oth3Label.Location = New System.Drawing.Point(11, 592)
        Oth3Label.Name = "Oth3Label"
        Oth3Label.Size = New System.Drawing.Size(55, 13)
        Oth3Label.TabIndex = 81
        Oth3Label.Text = "Subject 3:"
        '
        'Oth4Label
        '
        Oth4Label.AutoSize = True
        Oth4Label.Location = New System.Drawing.Point(317, 540)
        Oth4Label.Name = "Oth4Label"
        Oth4Label.Size = New System.Drawing.Size(55, 13)
        Oth4Label.TabIndex = 83
        Oth4Label.Text = "Subject 1:"
        '
        'Oth5Label
        '
        Oth5Label.AutoSize = True
        Oth5Label.Location = New System.Drawing.Point(317, 566)
        Oth5Label.Name = "Oth5Label"
        Oth5Label.Size = New System.Drawing.Size(55, 13)
        Oth5Label.TabIndex = 85
        Oth5Label.Text = "Subject 2:"
        '
        'Oth6Label
        '
        Oth6Label.AutoSize = True
        Oth6Label.Location = New System.Drawing.Point(317, 592)
        Oth6Label.Name = "Oth6Label"
        Oth6Label.Size = New System.Drawing.Size(55, 13)
        Oth6Label.TabIndex = 87
        Oth6Label.Text = "Subject 3:"
        '
        'TermsedLabel
        '
        TermsedLabel.AutoSize = True
        TermsedLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TermsedLabel.Location = New System.Drawing.Point(10, 341)
        TermsedLabel.Name = "TermsedLabel"
        TermsedLabel.Size = New System.Drawing.Size(86, 13)
        TermsedLabel.TabIndex = 89
        TermsedLabel.Text = "School Motto:"
        '
        'KjhjLabel
        '
        KjhjLabel.AutoSize = True
        KjhjLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        KjhjLabel.Location = New System.Drawing.Point(215, 521)
        KjhjLabel.Name = "KjhjLabel"
        KjhjLabel.Size = New System.Drawing.Size(252, 13)
        KjhjLabel.TabIndex = 91
        KjhjLabel.Text = "Other last Three subjects(Options 2 and 3):"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Location = New System.Drawing.Point(254, 624)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(83, 13)
        Label3.TabIndex = 94
        Label3.Text = "Exam Names:"
        '
        'Exa1Label
        '
        Exa1Label.AutoSize = True
        Exa1Label.Location = New System.Drawing.Point(54, 627)
        Exa1Label.Name = "Exa1Label"
        Exa1Label.Size = New System.Drawing.Size(42, 13)
        Exa1Label.TabIndex = 94
        Exa1Label.Text = "Exam1:"
        '
        'Exa2Label
        '
        Exa2Label.AutoSize = True
        Exa2Label.Location = New System.Drawing.Point(54, 679)
        Exa2Label.Name = "Exa2Label"
        Exa2Label.Size = New System.Drawing.Size(42, 13)
        Exa2Label.TabIndex = 96
        Exa2Label.Text = "Exam2:"
        '
        'Exa3Label
        '
        Exa3Label.AutoSize = True
        Exa3Label.Location = New System.Drawing.Point(405, 624)
        Exa3Label.Name = "Exa3Label"
        Exa3Label.Size = New System.Drawing.Size(42, 13)
        Exa3Label.TabIndex = 98
        Exa3Label.Text = "Exam3:"
        '
        'Exa4Label
        '
        Exa4Label.AutoSize = True
        Exa4Label.Location = New System.Drawing.Point(405, 653)
        Exa4Label.Name = "Exa4Label"
        Exa4Label.Size = New System.Drawing.Size(42, 13)
        Exa4Label.TabIndex = 100
        Exa4Label.Text = "Exam4:"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(405, 683)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(42, 13)
        Label4.TabIndex = 104
        Label4.Text = "Exam5:"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.Location = New System.Drawing.Point(294, 341)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(103, 13)
        Label5.TabIndex = 107
        Label5.Text = "Reportcard Title:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(6, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "SAVE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.Button2.Location = New System.Drawing.Point(85, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "CANCEL"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(212, 652)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 40)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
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
        'ATextBox
        '
        Me.ATextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "A", True))
        Me.ATextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATextBox.Location = New System.Drawing.Point(84, 27)
        Me.ATextBox.MaxLength = 34
        Me.ATextBox.Name = "ATextBox"
        Me.ATextBox.Size = New System.Drawing.Size(217, 22)
        Me.ATextBox.TabIndex = 4
        '
        'AminusTextBox
        '
        Me.AminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Aminus", True))
        Me.AminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AminusTextBox.Location = New System.Drawing.Point(84, 53)
        Me.AminusTextBox.MaxLength = 34
        Me.AminusTextBox.Name = "AminusTextBox"
        Me.AminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.AminusTextBox.TabIndex = 6
        '
        'BplusTextBox
        '
        Me.BplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Bplus", True))
        Me.BplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BplusTextBox.Location = New System.Drawing.Point(84, 79)
        Me.BplusTextBox.MaxLength = 34
        Me.BplusTextBox.Name = "BplusTextBox"
        Me.BplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.BplusTextBox.TabIndex = 8
        '
        'BTextBox
        '
        Me.BTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "B", True))
        Me.BTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTextBox.Location = New System.Drawing.Point(84, 105)
        Me.BTextBox.MaxLength = 34
        Me.BTextBox.Name = "BTextBox"
        Me.BTextBox.Size = New System.Drawing.Size(217, 22)
        Me.BTextBox.TabIndex = 10
        '
        'BminusTextBox
        '
        Me.BminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Bminus", True))
        Me.BminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BminusTextBox.Location = New System.Drawing.Point(84, 131)
        Me.BminusTextBox.MaxLength = 34
        Me.BminusTextBox.Name = "BminusTextBox"
        Me.BminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.BminusTextBox.TabIndex = 12
        '
        'CplusTextBox
        '
        Me.CplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Cplus", True))
        Me.CplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CplusTextBox.Location = New System.Drawing.Point(84, 157)
        Me.CplusTextBox.MaxLength = 34
        Me.CplusTextBox.Name = "CplusTextBox"
        Me.CplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.CplusTextBox.TabIndex = 14
        '
        'CTextBox
        '
        Me.CTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "C", True))
        Me.CTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CTextBox.Location = New System.Drawing.Point(84, 183)
        Me.CTextBox.MaxLength = 34
        Me.CTextBox.Name = "CTextBox"
        Me.CTextBox.Size = New System.Drawing.Size(217, 22)
        Me.CTextBox.TabIndex = 16
        '
        'CminusTextBox
        '
        Me.CminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Cminus", True))
        Me.CminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CminusTextBox.Location = New System.Drawing.Point(84, 209)
        Me.CminusTextBox.MaxLength = 34
        Me.CminusTextBox.Name = "CminusTextBox"
        Me.CminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.CminusTextBox.TabIndex = 18
        '
        'DplusTextBox
        '
        Me.DplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Dplus", True))
        Me.DplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DplusTextBox.Location = New System.Drawing.Point(84, 235)
        Me.DplusTextBox.MaxLength = 34
        Me.DplusTextBox.Name = "DplusTextBox"
        Me.DplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.DplusTextBox.TabIndex = 20
        '
        'DTextBox
        '
        Me.DTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "D", True))
        Me.DTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTextBox.Location = New System.Drawing.Point(84, 261)
        Me.DTextBox.MaxLength = 34
        Me.DTextBox.Name = "DTextBox"
        Me.DTextBox.Size = New System.Drawing.Size(217, 22)
        Me.DTextBox.TabIndex = 22
        '
        'DminusTextBox
        '
        Me.DminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "Dminus", True))
        Me.DminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DminusTextBox.Location = New System.Drawing.Point(84, 287)
        Me.DminusTextBox.MaxLength = 34
        Me.DminusTextBox.Name = "DminusTextBox"
        Me.DminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.DminusTextBox.TabIndex = 24
        '
        'ETextBox
        '
        Me.ETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "E", True))
        Me.ETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ETextBox.Location = New System.Drawing.Point(84, 313)
        Me.ETextBox.MaxLength = 34
        Me.ETextBox.Name = "ETextBox"
        Me.ETextBox.Size = New System.Drawing.Size(217, 22)
        Me.ETextBox.TabIndex = 26
        '
        'KATextBox
        '
        Me.KATextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kA", True))
        Me.KATextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KATextBox.Location = New System.Drawing.Point(392, 27)
        Me.KATextBox.MaxLength = 34
        Me.KATextBox.Name = "KATextBox"
        Me.KATextBox.Size = New System.Drawing.Size(217, 22)
        Me.KATextBox.TabIndex = 28
        '
        'KAminusTextBox
        '
        Me.KAminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KAminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kAminus", True))
        Me.KAminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KAminusTextBox.Location = New System.Drawing.Point(392, 53)
        Me.KAminusTextBox.MaxLength = 34
        Me.KAminusTextBox.Name = "KAminusTextBox"
        Me.KAminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KAminusTextBox.TabIndex = 30
        '
        'KBplusTextBox
        '
        Me.KBplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KBplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kBplus", True))
        Me.KBplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KBplusTextBox.Location = New System.Drawing.Point(392, 79)
        Me.KBplusTextBox.MaxLength = 34
        Me.KBplusTextBox.Name = "KBplusTextBox"
        Me.KBplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KBplusTextBox.TabIndex = 32
        '
        'KBTextBox
        '
        Me.KBTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kB", True))
        Me.KBTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KBTextBox.Location = New System.Drawing.Point(392, 105)
        Me.KBTextBox.MaxLength = 34
        Me.KBTextBox.Name = "KBTextBox"
        Me.KBTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KBTextBox.TabIndex = 34
        '
        'KBminusTextBox
        '
        Me.KBminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KBminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kBminus", True))
        Me.KBminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KBminusTextBox.Location = New System.Drawing.Point(392, 131)
        Me.KBminusTextBox.MaxLength = 34
        Me.KBminusTextBox.Name = "KBminusTextBox"
        Me.KBminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KBminusTextBox.TabIndex = 36
        '
        'KCplusTextBox
        '
        Me.KCplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KCplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kCplus", True))
        Me.KCplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KCplusTextBox.Location = New System.Drawing.Point(392, 157)
        Me.KCplusTextBox.MaxLength = 34
        Me.KCplusTextBox.Name = "KCplusTextBox"
        Me.KCplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KCplusTextBox.TabIndex = 38
        '
        'KCTextBox
        '
        Me.KCTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kC", True))
        Me.KCTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KCTextBox.Location = New System.Drawing.Point(392, 183)
        Me.KCTextBox.MaxLength = 34
        Me.KCTextBox.Name = "KCTextBox"
        Me.KCTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KCTextBox.TabIndex = 40
        '
        'KCminusTextBox
        '
        Me.KCminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KCminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kCminus", True))
        Me.KCminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KCminusTextBox.Location = New System.Drawing.Point(392, 209)
        Me.KCminusTextBox.MaxLength = 34
        Me.KCminusTextBox.Name = "KCminusTextBox"
        Me.KCminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KCminusTextBox.TabIndex = 42
        '
        'KDplusTextBox
        '
        Me.KDplusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KDplusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kDplus", True))
        Me.KDplusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KDplusTextBox.Location = New System.Drawing.Point(392, 235)
        Me.KDplusTextBox.MaxLength = 34
        Me.KDplusTextBox.Name = "KDplusTextBox"
        Me.KDplusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KDplusTextBox.TabIndex = 44
        '
        'KDTextBox
        '
        Me.KDTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kD", True))
        Me.KDTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KDTextBox.Location = New System.Drawing.Point(392, 261)
        Me.KDTextBox.MaxLength = 34
        Me.KDTextBox.Name = "KDTextBox"
        Me.KDTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KDTextBox.TabIndex = 46
        '
        'KDminusTextBox
        '
        Me.KDminusTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KDminusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kDminus", True))
        Me.KDminusTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KDminusTextBox.Location = New System.Drawing.Point(392, 287)
        Me.KDminusTextBox.MaxLength = 34
        Me.KDminusTextBox.Name = "KDminusTextBox"
        Me.KDminusTextBox.Size = New System.Drawing.Size(217, 22)
        Me.KDminusTextBox.TabIndex = 48
        '
        'KETextBox
        '
        Me.KETextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "kE", True))
        Me.KETextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KETextBox.Location = New System.Drawing.Point(392, 313)
        Me.KETextBox.MaxLength = 34
        Me.KETextBox.Name = "KETextBox"
        Me.KETextBox.Size = New System.Drawing.Size(217, 22)
        Me.KETextBox.TabIndex = 50
        '
        'NoprTextBox
        '
        Me.NoprTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MentsaBindingSource, "nopr", True))
        Me.NoprTextBox.Location = New System.Drawing.Point(234, 659)
        Me.NoprTextBox.Name = "NoprTextBox"
        Me.NoprTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NoprTextBox.TabIndex = 52
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(467, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 53
        Me.Label1.Text = "KISWAHILI"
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
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.tsubjectsTableAdapter = Me.TsubjectsTableAdapter
        Me.TableAdapterManager1.UpdateOrder = SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MathsTextBox
        '
        Me.MathsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MathsTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MathsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Maths", True))
        Me.MathsTextBox.Location = New System.Drawing.Point(84, 364)
        Me.MathsTextBox.MaxLength = 12
        Me.MathsTextBox.Name = "MathsTextBox"
        Me.MathsTextBox.Size = New System.Drawing.Size(217, 20)
        Me.MathsTextBox.TabIndex = 54
        '
        'EnglishTextBox
        '
        Me.EnglishTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EnglishTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EnglishTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "English", True))
        Me.EnglishTextBox.Location = New System.Drawing.Point(84, 390)
        Me.EnglishTextBox.MaxLength = 12
        Me.EnglishTextBox.Name = "EnglishTextBox"
        Me.EnglishTextBox.Size = New System.Drawing.Size(217, 20)
        Me.EnglishTextBox.TabIndex = 56
        '
        'KiswahiliTextBox
        '
        Me.KiswahiliTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KiswahiliTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KiswahiliTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.KiswahiliTextBox.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.KiswahiliTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Kiswahili", True))
        Me.KiswahiliTextBox.Location = New System.Drawing.Point(84, 416)
        Me.KiswahiliTextBox.MaxLength = 12
        Me.KiswahiliTextBox.Name = "KiswahiliTextBox"
        Me.KiswahiliTextBox.Size = New System.Drawing.Size(217, 20)
        Me.KiswahiliTextBox.TabIndex = 58
        '
        'ChemistryTextBox
        '
        Me.ChemistryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChemistryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ChemistryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Chemistry", True))
        Me.ChemistryTextBox.Location = New System.Drawing.Point(84, 442)
        Me.ChemistryTextBox.MaxLength = 12
        Me.ChemistryTextBox.Name = "ChemistryTextBox"
        Me.ChemistryTextBox.Size = New System.Drawing.Size(217, 20)
        Me.ChemistryTextBox.TabIndex = 60
        '
        'BiologyTextBox
        '
        Me.BiologyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BiologyTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BiologyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Biology", True))
        Me.BiologyTextBox.Location = New System.Drawing.Point(84, 468)
        Me.BiologyTextBox.MaxLength = 12
        Me.BiologyTextBox.Name = "BiologyTextBox"
        Me.BiologyTextBox.Size = New System.Drawing.Size(217, 20)
        Me.BiologyTextBox.TabIndex = 62
        '
        'PhysicsTextBox
        '
        Me.PhysicsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PhysicsTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.PhysicsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Physics", True))
        Me.PhysicsTextBox.Location = New System.Drawing.Point(84, 494)
        Me.PhysicsTextBox.MaxLength = 12
        Me.PhysicsTextBox.Name = "PhysicsTextBox"
        Me.PhysicsTextBox.Size = New System.Drawing.Size(217, 20)
        Me.PhysicsTextBox.TabIndex = 64
        '
        'GeographyTextBox
        '
        Me.GeographyTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GeographyTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.GeographyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Geography", True))
        Me.GeographyTextBox.Location = New System.Drawing.Point(392, 368)
        Me.GeographyTextBox.MaxLength = 12
        Me.GeographyTextBox.Name = "GeographyTextBox"
        Me.GeographyTextBox.Size = New System.Drawing.Size(217, 20)
        Me.GeographyTextBox.TabIndex = 66
        '
        'HistoryTextBox
        '
        Me.HistoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HistoryTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.HistoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "History", True))
        Me.HistoryTextBox.Location = New System.Drawing.Point(392, 394)
        Me.HistoryTextBox.MaxLength = 12
        Me.HistoryTextBox.Name = "HistoryTextBox"
        Me.HistoryTextBox.Size = New System.Drawing.Size(217, 20)
        Me.HistoryTextBox.TabIndex = 68
        '
        'ReligionTextBox
        '
        Me.ReligionTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReligionTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ReligionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Religion", True))
        Me.ReligionTextBox.Location = New System.Drawing.Point(392, 420)
        Me.ReligionTextBox.MaxLength = 12
        Me.ReligionTextBox.Name = "ReligionTextBox"
        Me.ReligionTextBox.Size = New System.Drawing.Size(217, 20)
        Me.ReligionTextBox.TabIndex = 70
        '
        'BusinessTextBox
        '
        Me.BusinessTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BusinessTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.BusinessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Business", True))
        Me.BusinessTextBox.Location = New System.Drawing.Point(392, 446)
        Me.BusinessTextBox.MaxLength = 12
        Me.BusinessTextBox.Name = "BusinessTextBox"
        Me.BusinessTextBox.Size = New System.Drawing.Size(217, 20)
        Me.BusinessTextBox.TabIndex = 72
        '
        'AgricultureTextBox
        '
        Me.AgricultureTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AgricultureTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AgricultureTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "Agriculture", True))
        Me.AgricultureTextBox.Location = New System.Drawing.Point(392, 472)
        Me.AgricultureTextBox.MaxLength = 12
        Me.AgricultureTextBox.Name = "AgricultureTextBox"
        Me.AgricultureTextBox.Size = New System.Drawing.Size(217, 20)
        Me.AgricultureTextBox.TabIndex = 74
        '
        'ComputerTextBox
        '
        Me.ComputerTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ComputerTextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ComputerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "computer", True))
        Me.ComputerTextBox.Location = New System.Drawing.Point(392, 498)
        Me.ComputerTextBox.MaxLength = 12
        Me.ComputerTextBox.Name = "ComputerTextBox"
        Me.ComputerTextBox.Size = New System.Drawing.Size(217, 20)
        Me.ComputerTextBox.TabIndex = 76
        '
        'Oth1TextBox
        '
        Me.Oth1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth1", True))
        Me.Oth1TextBox.Location = New System.Drawing.Point(83, 537)
        Me.Oth1TextBox.MaxLength = 15
        Me.Oth1TextBox.Name = "Oth1TextBox"
        Me.Oth1TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth1TextBox.TabIndex = 78
        '
        'Oth2TextBox
        '
        Me.Oth2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth2", True))
        Me.Oth2TextBox.Location = New System.Drawing.Point(83, 563)
        Me.Oth2TextBox.MaxLength = 15
        Me.Oth2TextBox.Name = "Oth2TextBox"
        Me.Oth2TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth2TextBox.TabIndex = 80
        '
        'Oth3TextBox
        '
        Me.Oth3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth3TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth3", True))
        Me.Oth3TextBox.Location = New System.Drawing.Point(83, 589)
        Me.Oth3TextBox.MaxLength = 15
        Me.Oth3TextBox.Name = "Oth3TextBox"
        Me.Oth3TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth3TextBox.TabIndex = 82
        '
        'Oth4TextBox
        '
        Me.Oth4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth4TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth4", True))
        Me.Oth4TextBox.Location = New System.Drawing.Point(392, 537)
        Me.Oth4TextBox.MaxLength = 15
        Me.Oth4TextBox.Name = "Oth4TextBox"
        Me.Oth4TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth4TextBox.TabIndex = 84
        '
        'Oth5TextBox
        '
        Me.Oth5TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth5TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth5TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth5", True))
        Me.Oth5TextBox.Location = New System.Drawing.Point(392, 563)
        Me.Oth5TextBox.MaxLength = 15
        Me.Oth5TextBox.Name = "Oth5TextBox"
        Me.Oth5TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth5TextBox.TabIndex = 86
        '
        'Oth6TextBox
        '
        Me.Oth6TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Oth6TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Oth6TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "oth6", True))
        Me.Oth6TextBox.Location = New System.Drawing.Point(392, 589)
        Me.Oth6TextBox.MaxLength = 15
        Me.Oth6TextBox.Name = "Oth6TextBox"
        Me.Oth6TextBox.Size = New System.Drawing.Size(217, 20)
        Me.Oth6TextBox.TabIndex = 88
        '
        'TermsedTextBox
        '
        Me.TermsedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "termsed", True))
        Me.TermsedTextBox.Location = New System.Drawing.Point(237, 659)
        Me.TermsedTextBox.Name = "TermsedTextBox"
        Me.TermsedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TermsedTextBox.TabIndex = 90
        '
        'KjhjTextBox
        '
        Me.KjhjTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TsubjectsBindingSource, "kjhj", True))
        Me.KjhjTextBox.Location = New System.Drawing.Point(234, 659)
        Me.KjhjTextBox.Name = "KjhjTextBox"
        Me.KjhjTextBox.Size = New System.Drawing.Size(100, 20)
        Me.KjhjTextBox.TabIndex = 92
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(139, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 15)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "OTHER"
        '
        'Database3DataSet3
        '
        Me.Database3DataSet3.DataSetName = "Database3DataSet3"
        Me.Database3DataSet3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TexaminBindingSource
        '
        Me.TexaminBindingSource.DataMember = "texamin"
        Me.TexaminBindingSource.DataSource = Me.Database3DataSet3
        '
        'TexaminTableAdapter
        '
        Me.TexaminTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.texaminTableAdapter = Me.TexaminTableAdapter
        Me.TableAdapterManager2.UpdateOrder = SchoolApp.Database3DataSet3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Exa1TextBox
        '
        Me.Exa1TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Exa1TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Exa1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa1", True))
        Me.Exa1TextBox.Location = New System.Drawing.Point(102, 624)
        Me.Exa1TextBox.MaxLength = 6
        Me.Exa1TextBox.Name = "Exa1TextBox"
        Me.Exa1TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Exa1TextBox.TabIndex = 95
        '
        'Exa2TextBox
        '
        Me.Exa2TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Exa2TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Exa2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa2", True))
        Me.Exa2TextBox.Location = New System.Drawing.Point(102, 676)
        Me.Exa2TextBox.MaxLength = 4
        Me.Exa2TextBox.Name = "Exa2TextBox"
        Me.Exa2TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Exa2TextBox.TabIndex = 97
        '
        'Exa3TextBox
        '
        Me.Exa3TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Exa3TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Exa3TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa3", True))
        Me.Exa3TextBox.Location = New System.Drawing.Point(470, 624)
        Me.Exa3TextBox.MaxLength = 4
        Me.Exa3TextBox.Name = "Exa3TextBox"
        Me.Exa3TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Exa3TextBox.TabIndex = 99
        '
        'Exa4TextBox
        '
        Me.Exa4TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Exa4TextBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Exa4TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "exa4", True))
        Me.Exa4TextBox.Location = New System.Drawing.Point(470, 650)
        Me.Exa4TextBox.MaxLength = 4
        Me.Exa4TextBox.Name = "Exa4TextBox"
        Me.Exa4TextBox.Size = New System.Drawing.Size(100, 20)
        Me.Exa4TextBox.TabIndex = 101
        '
        'BgfhTextBox
        '
        Me.BgfhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TexaminBindingSource, "bgfh", True))
        Me.BgfhTextBox.Location = New System.Drawing.Point(258, 659)
        Me.BgfhTextBox.Name = "BgfhTextBox"
        Me.BgfhTextBox.Size = New System.Drawing.Size(43, 20)
        Me.BgfhTextBox.TabIndex = 103
        '
        'TextB1
        '
        Me.TextB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextB1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextB1.Location = New System.Drawing.Point(470, 679)
        Me.TextB1.MaxLength = 6
        Me.TextB1.Name = "TextB1"
        Me.TextB1.Size = New System.Drawing.Size(100, 20)
        Me.TextB1.TabIndex = 105
        '
        'TexG
        '
        Me.TexG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TexG.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TexG.Location = New System.Drawing.Point(392, 339)
        Me.TexG.MaxLength = 40
        Me.TexG.Name = "TexG"
        Me.TexG.Size = New System.Drawing.Size(217, 20)
        Me.TexG.TabIndex = 106
        '
        'Texmotto
        '
        Me.Texmotto.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Texmotto.Location = New System.Drawing.Point(93, 338)
        Me.Texmotto.MaxLength = 30
        Me.Texmotto.Name = "Texmotto"
        Me.Texmotto.Size = New System.Drawing.Size(200, 20)
        Me.Texmotto.TabIndex = 108
        '
        'Tfity
        '
        Me.Tfity.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Tfity.Location = New System.Drawing.Point(93, 497)
        Me.Tfity.Name = "Tfity"
        Me.Tfity.Size = New System.Drawing.Size(56, 13)
        Me.Tfity.TabIndex = 109
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(655, 709)
        Me.Controls.Add(Me.Texmotto)
        Me.Controls.Add(Me.TexG)
        Me.Controls.Add(Me.TextB1)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Exa1Label)
        Me.Controls.Add(Me.Exa1TextBox)
        Me.Controls.Add(Exa2Label)
        Me.Controls.Add(Me.Exa2TextBox)
        Me.Controls.Add(Exa3Label)
        Me.Controls.Add(Me.Exa3TextBox)
        Me.Controls.Add(Exa4Label)
        Me.Controls.Add(Me.Exa4TextBox)
        Me.Controls.Add(Me.BgfhTextBox)
        Me.Controls.Add(MathsLabel)
        Me.Controls.Add(Me.MathsTextBox)
        Me.Controls.Add(EnglishLabel)
        Me.Controls.Add(Me.EnglishTextBox)
        Me.Controls.Add(KiswahiliLabel)
        Me.Controls.Add(Me.KiswahiliTextBox)
        Me.Controls.Add(ChemistryLabel)
        Me.Controls.Add(Me.ChemistryTextBox)
        Me.Controls.Add(BiologyLabel)
        Me.Controls.Add(Me.BiologyTextBox)
        Me.Controls.Add(PhysicsLabel)
        Me.Controls.Add(Me.PhysicsTextBox)
        Me.Controls.Add(GeographyLabel)
        Me.Controls.Add(Me.GeographyTextBox)
        Me.Controls.Add(HistoryLabel)
        Me.Controls.Add(Me.HistoryTextBox)
        Me.Controls.Add(ReligionLabel)
        Me.Controls.Add(Me.ReligionTextBox)
        Me.Controls.Add(BusinessLabel)
        Me.Controls.Add(Me.BusinessTextBox)
        Me.Controls.Add(AgricultureLabel)
        Me.Controls.Add(Me.AgricultureTextBox)
        Me.Controls.Add(ComputerLabel)
        Me.Controls.Add(Me.ComputerTextBox)
        Me.Controls.Add(Oth1Label)
        Me.Controls.Add(Me.Oth1TextBox)
        Me.Controls.Add(Oth2Label)
        Me.Controls.Add(Me.Oth2TextBox)
        Me.Controls.Add(Oth3Label)
        Me.Controls.Add(Me.Oth3TextBox)
        Me.Controls.Add(Oth4Label)
        Me.Controls.Add(Me.Oth4TextBox)
        Me.Controls.Add(Oth5Label)
        Me.Controls.Add(Me.Oth5TextBox)
        Me.Controls.Add(Oth6Label)
        Me.Controls.Add(Me.Oth6TextBox)
        Me.Controls.Add(TermsedLabel)
        Me.Controls.Add(Me.TermsedTextBox)
        Me.Controls.Add(Me.KjhjTextBox)
        Me.Controls.Add(ALabel)
        Me.Controls.Add(Me.ATextBox)
        Me.Controls.Add(AminusLabel)
        Me.Controls.Add(Me.AminusTextBox)
        Me.Controls.Add(BplusLabel)
        Me.Controls.Add(Me.BplusTextBox)
        Me.Controls.Add(BLabel)
        Me.Controls.Add(Me.BTextBox)
        Me.Controls.Add(BminusLabel)
        Me.Controls.Add(Me.BminusTextBox)
        Me.Controls.Add(CplusLabel)
        Me.Controls.Add(Me.CplusTextBox)
        Me.Controls.Add(CLabel)
        Me.Controls.Add(Me.CTextBox)
        Me.Controls.Add(CminusLabel)
        Me.Controls.Add(Me.CminusTextBox)
        Me.Controls.Add(DplusLabel)
        Me.Controls.Add(Me.DplusTextBox)
        Me.Controls.Add(DLabel)
        Me.Controls.Add(Me.DTextBox)
        Me.Controls.Add(DminusLabel)
        Me.Controls.Add(Me.DminusTextBox)
        Me.Controls.Add(ELabel)
        Me.Controls.Add(Me.ETextBox)
        Me.Controls.Add(KALabel)
        Me.Controls.Add(Me.KATextBox)
        Me.Controls.Add(KAminusLabel)
        Me.Controls.Add(Me.KAminusTextBox)
        Me.Controls.Add(KBplusLabel)
        Me.Controls.Add(Me.KBplusTextBox)
        Me.Controls.Add(KBLabel)
        Me.Controls.Add(Me.KBTextBox)
        Me.Controls.Add(KBminusLabel)
        Me.Controls.Add(Me.KBminusTextBox)
        Me.Controls.Add(KCplusLabel)
        Me.Controls.Add(Me.KCplusTextBox)
        Me.Controls.Add(KCLabel)
        Me.Controls.Add(Me.KCTextBox)
        Me.Controls.Add(KCminusLabel)
        Me.Controls.Add(Me.KCminusTextBox)
        Me.Controls.Add(KDplusLabel)
        Me.Controls.Add(Me.KDplusTextBox)
        Me.Controls.Add(KDLabel)
        Me.Controls.Add(Me.KDTextBox)
        Me.Controls.Add(KDminusLabel)
        Me.Controls.Add(Me.KDminusTextBox)
        Me.Controls.Add(KELabel)
        Me.Controls.Add(Me.KETextBox)
        Me.Controls.Add(Me.NoprTextBox)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(KjhjLabel)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.Tfity)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(429, 726)
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "General comments"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Database2DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MentsaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TsubjectsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Database3DataSet3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TexaminBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Database2DataSet1 As SchoolApp.Database2DataSet1
    Friend WithEvents MentsaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MentsaTableAdapter As SchoolApp.Database2DataSet1TableAdapters.mentsaTableAdapter
    Friend WithEvents TableAdapterManager As SchoolApp.Database2DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents ATextBox As System.Windows.Forms.TextBox
    Friend WithEvents AminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ETextBox As System.Windows.Forms.TextBox
    Friend WithEvents KATextBox As System.Windows.Forms.TextBox
    Friend WithEvents KAminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KBplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KBminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KCplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KCminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KDplusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KDminusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KETextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoprTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet1 As SchoolApp.Database3DataSet1
    Friend WithEvents TsubjectsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TsubjectsTableAdapter As SchoolApp.Database3DataSet1TableAdapters.tsubjectsTableAdapter
    Friend WithEvents TableAdapterManager1 As SchoolApp.Database3DataSet1TableAdapters.TableAdapterManager
    Friend WithEvents MathsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EnglishTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KiswahiliTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ChemistryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BiologyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhysicsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GeographyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HistoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ReligionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BusinessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AgricultureTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ComputerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Oth6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents TermsedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KjhjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Database3DataSet3 As SchoolApp.Database3DataSet3
    Friend WithEvents TexaminBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TexaminTableAdapter As SchoolApp.Database3DataSet3TableAdapters.texaminTableAdapter
    Friend WithEvents TableAdapterManager2 As SchoolApp.Database3DataSet3TableAdapters.TableAdapterManager
    Friend WithEvents Exa1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exa2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exa3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Exa4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BgfhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextB1 As System.Windows.Forms.TextBox
    Friend WithEvents TexG As System.Windows.Forms.TextBox
    Friend WithEvents Texmotto As System.Windows.Forms.TextBox
    Friend WithEvents Tfity As System.Windows.Forms.TextBox
End Class
