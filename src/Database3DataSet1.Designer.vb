Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database3DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class Database3DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tabletsubjects As tsubjectsDataTable
    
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
            If (Not (ds.Tables("tsubjects")) Is Nothing) Then
                MyBase.Tables.Add(New tsubjectsDataTable(ds.Tables("tsubjects")))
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
    Public ReadOnly Property tsubjects() As tsubjectsDataTable
        Get
            Return Me.tabletsubjects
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
        Dim cln As Database3DataSet1 = CType(MyBase.Clone,Database3DataSet1)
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
            If (Not (ds.Tables("tsubjects")) Is Nothing) Then
                MyBase.Tables.Add(New tsubjectsDataTable(ds.Tables("tsubjects")))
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
        Me.tabletsubjects = CType(MyBase.Tables("tsubjects"),tsubjectsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletsubjects) Is Nothing) Then
                Me.tabletsubjects.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database3DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database3DataSet11.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletsubjects = New tsubjectsDataTable()
        MyBase.Tables.Add(Me.tabletsubjects)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetsubjects() As Boolean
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
        Dim ds As Database3DataSet1 = New Database3DataSet1()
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
    
    Public Delegate Sub tsubjectsRowChangeEventHandler(ByVal sender As Object, ByVal e As tsubjectsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tsubjectsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tsubjectsRow)
        
        Private columnMaths As Global.System.Data.DataColumn
        
        Private columnEnglish As Global.System.Data.DataColumn
        
        Private columnKiswahili As Global.System.Data.DataColumn
        
        Private columnChemistry As Global.System.Data.DataColumn
        
        Private columnBiology As Global.System.Data.DataColumn
        
        Private columnPhysics As Global.System.Data.DataColumn
        
        Private columnGeography As Global.System.Data.DataColumn
        
        Private columnHistory As Global.System.Data.DataColumn
        
        Private columnReligion As Global.System.Data.DataColumn
        
        Private columnBusiness As Global.System.Data.DataColumn
        
        Private columnAgriculture As Global.System.Data.DataColumn
        
        Private columncomputer As Global.System.Data.DataColumn
        
        Private columnoth1 As Global.System.Data.DataColumn
        
        Private columnoth2 As Global.System.Data.DataColumn
        
        Private columnoth3 As Global.System.Data.DataColumn
        
        Private columnoth4 As Global.System.Data.DataColumn
        
        Private columnoth5 As Global.System.Data.DataColumn
        
        Private columnoth6 As Global.System.Data.DataColumn
        
        Private columntermsed As Global.System.Data.DataColumn
        
        Private columnkjhj As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tsubjects"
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
        Public ReadOnly Property MathsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaths
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EnglishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnglish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KiswahiliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKiswahili
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChemistryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChemistry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BiologyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBiology
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GeographyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGeography
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReligionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReligion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AgricultureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgriculture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property computerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomputer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property oth6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnoth6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property termsedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntermsed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kjhjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkjhj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tsubjectsRow
            Get
                Return CType(Me.Rows(index),tsubjectsRow)
            End Get
        End Property
        
        Public Event tsubjectsRowChanging As tsubjectsRowChangeEventHandler
        
        Public Event tsubjectsRowChanged As tsubjectsRowChangeEventHandler
        
        Public Event tsubjectsRowDeleting As tsubjectsRowChangeEventHandler
        
        Public Event tsubjectsRowDeleted As tsubjectsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtsubjectsRow(ByVal row As tsubjectsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtsubjectsRow( _
                    ByVal Maths As String,  _
                    ByVal English As String,  _
                    ByVal Kiswahili As String,  _
                    ByVal Chemistry As String,  _
                    ByVal Biology As String,  _
                    ByVal Physics As String,  _
                    ByVal Geography As String,  _
                    ByVal History As String,  _
                    ByVal Religion As String,  _
                    ByVal Business As String,  _
                    ByVal Agriculture As String,  _
                    ByVal computer As String,  _
                    ByVal oth1 As String,  _
                    ByVal oth2 As String,  _
                    ByVal oth3 As String,  _
                    ByVal oth4 As String,  _
                    ByVal oth5 As String,  _
                    ByVal oth6 As String,  _
                    ByVal termsed As String,  _
                    ByVal kjhj As Decimal) As tsubjectsRow
            Dim rowtsubjectsRow As tsubjectsRow = CType(Me.NewRow,tsubjectsRow)
            Dim columnValuesArray() As Object = New Object() {Maths, English, Kiswahili, Chemistry, Biology, Physics, Geography, History, Religion, Business, Agriculture, computer, oth1, oth2, oth3, oth4, oth5, oth6, termsed, kjhj}
            rowtsubjectsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtsubjectsRow)
            Return rowtsubjectsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBykjhj(ByVal kjhj As Decimal) As tsubjectsRow
            Return CType(Me.Rows.Find(New Object() {kjhj}),tsubjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tsubjectsDataTable = CType(MyBase.Clone,tsubjectsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tsubjectsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMaths = MyBase.Columns("Maths")
            Me.columnEnglish = MyBase.Columns("English")
            Me.columnKiswahili = MyBase.Columns("Kiswahili")
            Me.columnChemistry = MyBase.Columns("Chemistry")
            Me.columnBiology = MyBase.Columns("Biology")
            Me.columnPhysics = MyBase.Columns("Physics")
            Me.columnGeography = MyBase.Columns("Geography")
            Me.columnHistory = MyBase.Columns("History")
            Me.columnReligion = MyBase.Columns("Religion")
            Me.columnBusiness = MyBase.Columns("Business")
            Me.columnAgriculture = MyBase.Columns("Agriculture")
            Me.columncomputer = MyBase.Columns("computer")
            Me.columnoth1 = MyBase.Columns("oth1")
            Me.columnoth2 = MyBase.Columns("oth2")
            Me.columnoth3 = MyBase.Columns("oth3")
            Me.columnoth4 = MyBase.Columns("oth4")
            Me.columnoth5 = MyBase.Columns("oth5")
            Me.columnoth6 = MyBase.Columns("oth6")
            Me.columntermsed = MyBase.Columns("termsed")
            Me.columnkjhj = MyBase.Columns("kjhj")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMaths = New Global.System.Data.DataColumn("Maths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaths)
            Me.columnEnglish = New Global.System.Data.DataColumn("English", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnglish)
            Me.columnKiswahili = New Global.System.Data.DataColumn("Kiswahili", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKiswahili)
            Me.columnChemistry = New Global.System.Data.DataColumn("Chemistry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChemistry)
            Me.columnBiology = New Global.System.Data.DataColumn("Biology", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiology)
            Me.columnPhysics = New Global.System.Data.DataColumn("Physics", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysics)
            Me.columnGeography = New Global.System.Data.DataColumn("Geography", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGeography)
            Me.columnHistory = New Global.System.Data.DataColumn("History", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHistory)
            Me.columnReligion = New Global.System.Data.DataColumn("Religion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReligion)
            Me.columnBusiness = New Global.System.Data.DataColumn("Business", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusiness)
            Me.columnAgriculture = New Global.System.Data.DataColumn("Agriculture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgriculture)
            Me.columncomputer = New Global.System.Data.DataColumn("computer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomputer)
            Me.columnoth1 = New Global.System.Data.DataColumn("oth1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth1)
            Me.columnoth2 = New Global.System.Data.DataColumn("oth2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth2)
            Me.columnoth3 = New Global.System.Data.DataColumn("oth3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth3)
            Me.columnoth4 = New Global.System.Data.DataColumn("oth4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth4)
            Me.columnoth5 = New Global.System.Data.DataColumn("oth5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth5)
            Me.columnoth6 = New Global.System.Data.DataColumn("oth6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnoth6)
            Me.columntermsed = New Global.System.Data.DataColumn("termsed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntermsed)
            Me.columnkjhj = New Global.System.Data.DataColumn("kjhj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkjhj)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnkjhj}, true))
            Me.columnMaths.MaxLength = 100
            Me.columnEnglish.MaxLength = 100
            Me.columnKiswahili.MaxLength = 100
            Me.columnChemistry.MaxLength = 100
            Me.columnBiology.MaxLength = 100
            Me.columnPhysics.MaxLength = 100
            Me.columnGeography.MaxLength = 100
            Me.columnHistory.MaxLength = 100
            Me.columnReligion.MaxLength = 100
            Me.columnBusiness.MaxLength = 100
            Me.columnAgriculture.MaxLength = 100
            Me.columncomputer.MaxLength = 100
            Me.columnoth1.MaxLength = 100
            Me.columnoth2.MaxLength = 100
            Me.columnoth3.MaxLength = 100
            Me.columnoth4.MaxLength = 100
            Me.columnoth5.MaxLength = 100
            Me.columnoth6.MaxLength = 100
            Me.columntermsed.MaxLength = 100
            Me.columnkjhj.AllowDBNull = false
            Me.columnkjhj.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtsubjectsRow() As tsubjectsRow
            Return CType(Me.NewRow,tsubjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tsubjectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tsubjectsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tsubjectsRowChanged(Me, New tsubjectsRowChangeEvent(CType(e.Row,tsubjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tsubjectsRowChanging(Me, New tsubjectsRowChangeEvent(CType(e.Row,tsubjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tsubjectsRowDeleted(Me, New tsubjectsRowChangeEvent(CType(e.Row,tsubjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tsubjectsRowDeleting(Me, New tsubjectsRowChangeEvent(CType(e.Row,tsubjectsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetsubjectsRow(ByVal row As tsubjectsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database3DataSet1 = New Database3DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tsubjectsDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tsubjectsRow
        Inherits Global.System.Data.DataRow
        
        Private tabletsubjects As tsubjectsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletsubjects = CType(Me.Table,tsubjectsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Maths() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.MathsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maths' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.MathsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property English() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.EnglishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'English' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.EnglishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kiswahili() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.KiswahiliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kiswahili' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.KiswahiliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Chemistry() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.ChemistryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chemistry' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.ChemistryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Biology() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.BiologyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Biology' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.BiologyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physics() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.PhysicsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physics' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.PhysicsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Geography() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.GeographyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Geography' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.GeographyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property History() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.HistoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'History' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.HistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Religion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.ReligionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Religion' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Business() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.BusinessColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.BusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Agriculture() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.AgricultureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agriculture' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.AgricultureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property computer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.computerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'computer' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.computerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth1' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth2' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth3' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth4' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth5' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property oth6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.oth6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'oth6' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.oth6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property termsed() As String
            Get
                Try 
                    Return CType(Me(Me.tabletsubjects.termsedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'termsed' in table 'tsubjects' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletsubjects.termsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kjhj() As Decimal
            Get
                Return CType(Me(Me.tabletsubjects.kjhjColumn),Decimal)
            End Get
            Set
                Me(Me.tabletsubjects.kjhjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMathsNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.MathsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMathsNull()
            Me(Me.tabletsubjects.MathsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEnglishNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.EnglishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEnglishNull()
            Me(Me.tabletsubjects.EnglishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKiswahiliNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.KiswahiliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKiswahiliNull()
            Me(Me.tabletsubjects.KiswahiliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChemistryNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.ChemistryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChemistryNull()
            Me(Me.tabletsubjects.ChemistryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBiologyNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.BiologyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBiologyNull()
            Me(Me.tabletsubjects.BiologyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicsNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.PhysicsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicsNull()
            Me(Me.tabletsubjects.PhysicsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeographyNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.GeographyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeographyNull()
            Me(Me.tabletsubjects.GeographyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHistoryNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.HistoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHistoryNull()
            Me(Me.tabletsubjects.HistoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReligionNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.ReligionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReligionNull()
            Me(Me.tabletsubjects.ReligionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.BusinessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNull()
            Me(Me.tabletsubjects.BusinessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgricultureNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.AgricultureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgricultureNull()
            Me(Me.tabletsubjects.AgricultureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomputerNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.computerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomputerNull()
            Me(Me.tabletsubjects.computerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth1Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth1Null()
            Me(Me.tabletsubjects.oth1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth2Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth2Null()
            Me(Me.tabletsubjects.oth2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth3Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth3Null()
            Me(Me.tabletsubjects.oth3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth4Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth4Null()
            Me(Me.tabletsubjects.oth4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth5Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth5Null()
            Me(Me.tabletsubjects.oth5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isoth6Null() As Boolean
            Return Me.IsNull(Me.tabletsubjects.oth6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setoth6Null()
            Me(Me.tabletsubjects.oth6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstermsedNull() As Boolean
            Return Me.IsNull(Me.tabletsubjects.termsedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettermsedNull()
            Me(Me.tabletsubjects.termsedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tsubjectsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tsubjectsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tsubjectsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tsubjectsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
