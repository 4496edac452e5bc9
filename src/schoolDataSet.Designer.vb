Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("schoolDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableschool As schoolDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("school")) Is Nothing) Then
                MyBase.Tables.Add(New schoolDataTable(ds.Tables("school")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property school() As schoolDataTable
        Get
            Return Me.tableschool
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As schoolDataSet = CType(MyBase.Clone,schoolDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("school")) Is Nothing) Then
                MyBase.Tables.Add(New schoolDataTable(ds.Tables("school")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableschool = CType(MyBase.Tables("school"),schoolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableschool) Is Nothing) Then
                Me.tableschool.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "schoolDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/schoolDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableschool = New schoolDataTable()
        MyBase.Tables.Add(Me.tableschool)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeschool() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As schoolDataSet = New schoolDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class schoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of schoolRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnDateAdmitted As Global.System.Data.DataColumn
        
        Private columnYearofBirth As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnCounty As Global.System.Data.DataColumn
        
        Private columnPhoneNo As Global.System.Data.DataColumn
        
        Private columnParentName As Global.System.Data.DataColumn
        
        Private columnBalance As Global.System.Data.DataColumn
        
        Private columnFees As Global.System.Data.DataColumn
        
        Private columnTermYearFee As Global.System.Data.DataColumn
        
        Private columnTotalFeePayable As Global.System.Data.DataColumn
        
        Private columnPayment As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnReceiptNumber As Global.System.Data.DataColumn
        
        Private columnForm As Global.System.Data.DataColumn
        
        Private columnstream As Global.System.Data.DataColumn
        
        Private columnWhichTerm As Global.System.Data.DataColumn
        
        Private columnThisYear As Global.System.Data.DataColumn
        
        Private columna As Global.System.Data.DataColumn
        
        Private columnb As Global.System.Data.DataColumn
        
        Private columnc As Global.System.Data.DataColumn
        
        Private columnd As Global.System.Data.DataColumn
        
        Private columne As Global.System.Data.DataColumn
        
        Private columnf As Global.System.Data.DataColumn
        
        Private columng As Global.System.Data.DataColumn
        
        Private columnh As Global.System.Data.DataColumn
        
        Private columni As Global.System.Data.DataColumn
        
        Private columnj As Global.System.Data.DataColumn
        
        Private columnk As Global.System.Data.DataColumn
        
        Private columnl As Global.System.Data.DataColumn
        
        Private columnm As Global.System.Data.DataColumn
        
        Private columnn As Global.System.Data.DataColumn
        
        Private columno As Global.System.Data.DataColumn
        
        Private columnp As Global.System.Data.DataColumn
        
        Private columnq As Global.System.Data.DataColumn
        
        Private columnr As Global.System.Data.DataColumn
        
        Private _columns As Global.System.Data.DataColumn
        
        Private columnt As Global.System.Data.DataColumn
        
        Private columnu As Global.System.Data.DataColumn
        
        Private columnv As Global.System.Data.DataColumn
        
        Private columnw As Global.System.Data.DataColumn
        
        Private columnx As Global.System.Data.DataColumn
        
        Private columny As Global.System.Data.DataColumn
        
        Private columnz As Global.System.Data.DataColumn
        
        Private columnza As Global.System.Data.DataColumn
        
        Private columnzb As Global.System.Data.DataColumn
        
        Private columnzc As Global.System.Data.DataColumn
        
        Private columnzd As Global.System.Data.DataColumn
        
        Private columnze As Global.System.Data.DataColumn
        
        Private columnzf As Global.System.Data.DataColumn
        
        Private columnzg As Global.System.Data.DataColumn
        
        Private columnzh As Global.System.Data.DataColumn
        
        Private columnzi As Global.System.Data.DataColumn
        
        Private columnzj As Global.System.Data.DataColumn
        
        Private columnmta As Global.System.Data.DataColumn
        
        Private columnmtb As Global.System.Data.DataColumn
        
        Private columnmtc As Global.System.Data.DataColumn
        
        Private columnmtd As Global.System.Data.DataColumn
        
        Private columnmte As Global.System.Data.DataColumn
        
        Private columnmtf As Global.System.Data.DataColumn
        
        Private columnmtg As Global.System.Data.DataColumn
        
        Private columneta As Global.System.Data.DataColumn
        
        Private columnetb As Global.System.Data.DataColumn
        
        Private columnetc As Global.System.Data.DataColumn
        
        Private columnetd As Global.System.Data.DataColumn
        
        Private columnete As Global.System.Data.DataColumn
        
        Private columnetf As Global.System.Data.DataColumn
        
        Private columnetg As Global.System.Data.DataColumn
        
        Private columnkta As Global.System.Data.DataColumn
        
        Private columnktb As Global.System.Data.DataColumn
        
        Private columnktc As Global.System.Data.DataColumn
        
        Private columnktd As Global.System.Data.DataColumn
        
        Private columnkte As Global.System.Data.DataColumn
        
        Private columnktf As Global.System.Data.DataColumn
        
        Private columnktg As Global.System.Data.DataColumn
        
        Private columncta As Global.System.Data.DataColumn
        
        Private columnctb As Global.System.Data.DataColumn
        
        Private columnctc As Global.System.Data.DataColumn
        
        Private columnctd As Global.System.Data.DataColumn
        
        Private columncte As Global.System.Data.DataColumn
        
        Private columnctf As Global.System.Data.DataColumn
        
        Private columnctg As Global.System.Data.DataColumn
        
        Private columnbta As Global.System.Data.DataColumn
        
        Private columnbtb As Global.System.Data.DataColumn
        
        Private columnbtc As Global.System.Data.DataColumn
        
        Private columnbtd As Global.System.Data.DataColumn
        
        Private columnbte As Global.System.Data.DataColumn
        
        Private columnbtf As Global.System.Data.DataColumn
        
        Private columnbtg As Global.System.Data.DataColumn
        
        Private columnpta As Global.System.Data.DataColumn
        
        Private columnptb As Global.System.Data.DataColumn
        
        Private columnptc As Global.System.Data.DataColumn
        
        Private columnptd As Global.System.Data.DataColumn
        
        Private columnpte As Global.System.Data.DataColumn
        
        Private columnptf As Global.System.Data.DataColumn
        
        Private columnptg As Global.System.Data.DataColumn
        
        Private columngta As Global.System.Data.DataColumn
        
        Private columngtb As Global.System.Data.DataColumn
        
        Private columngtc As Global.System.Data.DataColumn
        
        Private columngtd As Global.System.Data.DataColumn
        
        Private columngte As Global.System.Data.DataColumn
        
        Private columngtf As Global.System.Data.DataColumn
        
        Private columngtg As Global.System.Data.DataColumn
        
        Private columnhta As Global.System.Data.DataColumn
        
        Private columnhtb As Global.System.Data.DataColumn
        
        Private columnhtc As Global.System.Data.DataColumn
        
        Private columnhtd As Global.System.Data.DataColumn
        
        Private columnhte As Global.System.Data.DataColumn
        
        Private columnhtf As Global.System.Data.DataColumn
        
        Private columnhtg As Global.System.Data.DataColumn
        
        Private columnrta As Global.System.Data.DataColumn
        
        Private columnrtb As Global.System.Data.DataColumn
        
        Private columnrtc As Global.System.Data.DataColumn
        
        Private columnrtd As Global.System.Data.DataColumn
        
        Private columnrte As Global.System.Data.DataColumn
        
        Private columnrtf As Global.System.Data.DataColumn
        
        Private columnrtg As Global.System.Data.DataColumn
        
        Private columnsta As Global.System.Data.DataColumn
        
        Private columnstb As Global.System.Data.DataColumn
        
        Private columnstc As Global.System.Data.DataColumn
        
        Private columnstd As Global.System.Data.DataColumn
        
        Private columnste As Global.System.Data.DataColumn
        
        Private columnstf As Global.System.Data.DataColumn
        
        Private columnstg As Global.System.Data.DataColumn
        
        Private columnata As Global.System.Data.DataColumn
        
        Private columnatb As Global.System.Data.DataColumn
        
        Private columnatc As Global.System.Data.DataColumn
        
        Private columnatd As Global.System.Data.DataColumn
        
        Private columnate As Global.System.Data.DataColumn
        
        Private columnatf As Global.System.Data.DataColumn
        
        Private columnatg As Global.System.Data.DataColumn
        
        Private columnttt As Global.System.Data.DataColumn
        
        Private columnttg As Global.System.Data.DataColumn
        
        Private columnltt As Global.System.Data.DataColumn
        
        Private columnltg As Global.System.Data.DataColumn
        
        Private columntuition As Global.System.Data.DataColumn
        
        Private columntransport As Global.System.Data.DataColumn
        
        Private columngames As Global.System.Data.DataColumn
        
        Private columnlunch As Global.System.Data.DataColumn
        
        Private columnlibrary As Global.System.Data.DataColumn
        
        Private columnximina As Global.System.Data.DataColumn
        
        Private columnuniform As Global.System.Data.DataColumn
        
        Private columnboarding As Global.System.Data.DataColumn
        
        Private columnad As Global.System.Data.DataColumn
        
        Private columnbd As Global.System.Data.DataColumn
        
        Private columncd As Global.System.Data.DataColumn
        
        Private columnae As Global.System.Data.DataColumn
        
        Private columnbe As Global.System.Data.DataColumn
        
        Private columnce As Global.System.Data.DataColumn
        
        Private columnag As Global.System.Data.DataColumn
        
        Private columnbg As Global.System.Data.DataColumn
        
        Private columncg As Global.System.Data.DataColumn
        
        Private columnah As Global.System.Data.DataColumn
        
        Private columnbh As Global.System.Data.DataColumn
        
        Private columnch As Global.System.Data.DataColumn
        
        Private columnai As Global.System.Data.DataColumn
        
        Private columnbi As Global.System.Data.DataColumn
        
        Private columnci As Global.System.Data.DataColumn
        
        Private columnaj As Global.System.Data.DataColumn
        
        Private columnbj As Global.System.Data.DataColumn
        
        Private columncj As Global.System.Data.DataColumn
        
        Private columnam As Global.System.Data.DataColumn
        
        Private columnbm As Global.System.Data.DataColumn
        
        Private columncm As Global.System.Data.DataColumn
        
        Private columnan As Global.System.Data.DataColumn
        
        Private columnbn As Global.System.Data.DataColumn
        
        Private columncn As Global.System.Data.DataColumn
        
        Private columnao As Global.System.Data.DataColumn
        
        Private columnbo As Global.System.Data.DataColumn
        
        Private columnco As Global.System.Data.DataColumn
        
        Private columnap As Global.System.Data.DataColumn
        
        Private columnbp As Global.System.Data.DataColumn
        
        Private columncp As Global.System.Data.DataColumn
        
        Private columnaq As Global.System.Data.DataColumn
        
        Private columnbq As Global.System.Data.DataColumn
        
        Private columncq As Global.System.Data.DataColumn
        
        Private columnqa As Global.System.Data.DataColumn
        
        Private columnqb As Global.System.Data.DataColumn
        
        Private columnqc As Global.System.Data.DataColumn
        
        Private columnqd As Global.System.Data.DataColumn
        
        Private columnqe As Global.System.Data.DataColumn
        
        Private columnqf As Global.System.Data.DataColumn
        
        Private columnqg As Global.System.Data.DataColumn
        
        Private columnqh As Global.System.Data.DataColumn
        
        Private columnqi As Global.System.Data.DataColumn
        
        Private columnqj As Global.System.Data.DataColumn
        
        Private columnqk As Global.System.Data.DataColumn
        
        Private columnpa As Global.System.Data.DataColumn
        
        Private columnpb As Global.System.Data.DataColumn
        
        Private columnpc As Global.System.Data.DataColumn
        
        Private columnpd As Global.System.Data.DataColumn
        
        Private columnpe As Global.System.Data.DataColumn
        
        Private columnpf As Global.System.Data.DataColumn
        
        Private columnpg As Global.System.Data.DataColumn
        
        Private columnTotalMarks As Global.System.Data.DataColumn
        
        Private columnCPos As Global.System.Data.DataColumn
        
        Private columnSPos As Global.System.Data.DataColumn
        
        Private columnAVECL As Global.System.Data.DataColumn
        
        Private columnSTRve As Global.System.Data.DataColumn
        
        Private columnvff As Global.System.Data.DataColumn
        
        Public Event schoolRowChanging As schoolRowChangeEventHandler
        
        Public Event schoolRowChanged As schoolRowChangeEventHandler
        
        Public Event schoolRowDeleting As schoolRowChangeEventHandler
        
        Public Event schoolRowDeleted As schoolRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "school"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateAdmittedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateAdmitted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearofBirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYearofBirth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCounty
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhoneNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParentNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParentName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FeesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFees
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TermYearFeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTermYearFee
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalFeePayableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalFeePayable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReceiptNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiptNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property streamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstream
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WhichTermColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWhichTerm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ThisYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnThisYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columna
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columne
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columng
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columni
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property jColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property wColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property xColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property yColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columny
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnz
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnze
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ziColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property zjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnzj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtf
            End Get
        End Property
        
    End Class
    
End Class
