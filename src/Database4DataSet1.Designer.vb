Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database4DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database4DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablesubteacher As subteacherDataTable
    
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
            If (Not (ds.Tables("subteacher")) Is Nothing) Then
                MyBase.Tables.Add(New subteacherDataTable(ds.Tables("subteacher")))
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
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property subteacher() As subteacherDataTable
        Get
            Return Me.tablesubteacher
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
        Dim cln As Database4DataSet1 = CType(MyBase.Clone,Database4DataSet1)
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
            If (Not (ds.Tables("subteacher")) Is Nothing) Then
                MyBase.Tables.Add(New subteacherDataTable(ds.Tables("subteacher")))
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
        Me.tablesubteacher = CType(MyBase.Tables("subteacher"),subteacherDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesubteacher) Is Nothing) Then
                Me.tablesubteacher.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database4DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database4DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablesubteacher = New subteacherDataTable()
        MyBase.Tables.Add(Me.tablesubteacher)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesubteacher() As Boolean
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
        Dim ds As Database4DataSet1 = New Database4DataSet1()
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
    
    Public Delegate Sub subteacherRowChangeEventHandler(ByVal sender As Object, ByVal e As subteacherRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class subteacherDataTable
        Inherits Global.System.Data.TypedTableBase(Of subteacherRow)
        
        Private columnOPENING As Global.System.Data.DataColumn
        
        Private columnCLOSING As Global.System.Data.DataColumn
        
        Private columnSUBF1 As Global.System.Data.DataColumn
        
        Private columnSUBF2 As Global.System.Data.DataColumn
        
        Private columnSUBF3 As Global.System.Data.DataColumn
        
        Private columnSUBF4 As Global.System.Data.DataColumn
        
        Private columnSUBF5 As Global.System.Data.DataColumn
        
        Private columnSUBF6 As Global.System.Data.DataColumn
        
        Private columnSUBF7 As Global.System.Data.DataColumn
        
        Private columnSUBF8 As Global.System.Data.DataColumn
        
        Private columnSUBF9 As Global.System.Data.DataColumn
        
        Private columnSUBF10 As Global.System.Data.DataColumn
        
        Private columnSUBF11 As Global.System.Data.DataColumn
        
        Private columnSUBF12 As Global.System.Data.DataColumn
        
        Private columnSUBF13 As Global.System.Data.DataColumn
        
        Private columnSUBF14 As Global.System.Data.DataColumn
        
        Private columnSUBF15 As Global.System.Data.DataColumn
        
        Private columnGHTY As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "subteacher"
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
        Public ReadOnly Property OPENINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPENING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOSINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOSING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SUBF15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUBF15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GHTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGHTY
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As subteacherRow
            Get
                Return CType(Me.Rows(index),subteacherRow)
            End Get
        End Property
        
        Public Event subteacherRowChanging As subteacherRowChangeEventHandler
        
        Public Event subteacherRowChanged As subteacherRowChangeEventHandler
        
        Public Event subteacherRowDeleting As subteacherRowChangeEventHandler
        
        Public Event subteacherRowDeleted As subteacherRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsubteacherRow(ByVal row As subteacherRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsubteacherRow(ByVal OPENING As String, ByVal CLOSING As String, ByVal SUBF1 As String, ByVal SUBF2 As String, ByVal SUBF3 As String, ByVal SUBF4 As String, ByVal SUBF5 As String, ByVal SUBF6 As String, ByVal SUBF7 As String, ByVal SUBF8 As String, ByVal SUBF9 As String, ByVal SUBF10 As String, ByVal SUBF11 As String, ByVal SUBF12 As String, ByVal SUBF13 As String, ByVal SUBF14 As String, ByVal SUBF15 As String, ByVal GHTY As Decimal) As subteacherRow
            Dim rowsubteacherRow As subteacherRow = CType(Me.NewRow,subteacherRow)
            Dim columnValuesArray() As Object = New Object() {OPENING, CLOSING, SUBF1, SUBF2, SUBF3, SUBF4, SUBF5, SUBF6, SUBF7, SUBF8, SUBF9, SUBF10, SUBF11, SUBF12, SUBF13, SUBF14, SUBF15, GHTY}
            rowsubteacherRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsubteacherRow)
            Return rowsubteacherRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByGHTY(ByVal GHTY As Decimal) As subteacherRow
            Return CType(Me.Rows.Find(New Object() {GHTY}),subteacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As subteacherDataTable = CType(MyBase.Clone,subteacherDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New subteacherDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnOPENING = MyBase.Columns("OPENING")
            Me.columnCLOSING = MyBase.Columns("CLOSING")
            Me.columnSUBF1 = MyBase.Columns("SUBF1")
            Me.columnSUBF2 = MyBase.Columns("SUBF2")
            Me.columnSUBF3 = MyBase.Columns("SUBF3")
            Me.columnSUBF4 = MyBase.Columns("SUBF4")
            Me.columnSUBF5 = MyBase.Columns("SUBF5")
            Me.columnSUBF6 = MyBase.Columns("SUBF6")
            Me.columnSUBF7 = MyBase.Columns("SUBF7")
            Me.columnSUBF8 = MyBase.Columns("SUBF8")
            Me.columnSUBF9 = MyBase.Columns("SUBF9")
            Me.columnSUBF10 = MyBase.Columns("SUBF10")
            Me.columnSUBF11 = MyBase.Columns("SUBF11")
            Me.columnSUBF12 = MyBase.Columns("SUBF12")
            Me.columnSUBF13 = MyBase.Columns("SUBF13")
            Me.columnSUBF14 = MyBase.Columns("SUBF14")
            Me.columnSUBF15 = MyBase.Columns("SUBF15")
            Me.columnGHTY = MyBase.Columns("GHTY")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnOPENING = New Global.System.Data.DataColumn("OPENING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPENING)
            Me.columnCLOSING = New Global.System.Data.DataColumn("CLOSING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOSING)
            Me.columnSUBF1 = New Global.System.Data.DataColumn("SUBF1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF1)
            Me.columnSUBF2 = New Global.System.Data.DataColumn("SUBF2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF2)
            Me.columnSUBF3 = New Global.System.Data.DataColumn("SUBF3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF3)
            Me.columnSUBF4 = New Global.System.Data.DataColumn("SUBF4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF4)
            Me.columnSUBF5 = New Global.System.Data.DataColumn("SUBF5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF5)
            Me.columnSUBF6 = New Global.System.Data.DataColumn("SUBF6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF6)
            Me.columnSUBF7 = New Global.System.Data.DataColumn("SUBF7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF7)
            Me.columnSUBF8 = New Global.System.Data.DataColumn("SUBF8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF8)
            Me.columnSUBF9 = New Global.System.Data.DataColumn("SUBF9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF9)
            Me.columnSUBF10 = New Global.System.Data.DataColumn("SUBF10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF10)
            Me.columnSUBF11 = New Global.System.Data.DataColumn("SUBF11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF11)
            Me.columnSUBF12 = New Global.System.Data.DataColumn("SUBF12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF12)
            Me.columnSUBF13 = New Global.System.Data.DataColumn("SUBF13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF13)
            Me.columnSUBF14 = New Global.System.Data.DataColumn("SUBF14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF14)
            Me.columnSUBF15 = New Global.System.Data.DataColumn("SUBF15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUBF15)
            Me.columnGHTY = New Global.System.Data.DataColumn("GHTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGHTY)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGHTY}, true))
            Me.columnOPENING.MaxLength = 100
            Me.columnCLOSING.MaxLength = 100
            Me.columnSUBF1.MaxLength = 100
            Me.columnSUBF2.MaxLength = 100
            Me.columnSUBF3.MaxLength = 100
            Me.columnSUBF4.MaxLength = 100
            Me.columnSUBF5.MaxLength = 100
            Me.columnSUBF6.MaxLength = 100
            Me.columnSUBF7.MaxLength = 100
            Me.columnSUBF8.MaxLength = 100
            Me.columnSUBF9.MaxLength = 100
            Me.columnSUBF10.MaxLength = 100
            Me.columnSUBF11.MaxLength = 100
            Me.columnSUBF12.MaxLength = 100
            Me.columnSUBF13.MaxLength = 100
            Me.columnSUBF14.MaxLength = 100
            Me.columnSUBF15.MaxLength = 100
            Me.columnGHTY.AllowDBNull = false
            Me.columnGHTY.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsubteacherRow() As subteacherRow
            Return CType(Me.NewRow,subteacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New subteacherRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(subteacherRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent subteacherRowChanged(Me, New subteacherRowChangeEvent(CType(e.Row,subteacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent subteacherRowChanging(Me, New subteacherRowChangeEvent(CType(e.Row,subteacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent subteacherRowDeleted(Me, New subteacherRowChangeEvent(CType(e.Row,subteacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent subteacherRowDeleting(Me, New subteacherRowChangeEvent(CType(e.Row,subteacherRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesubteacherRow(ByVal row As subteacherRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Database4DataSet1 = New Database4DataSet1()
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
            attribute2.FixedValue = "subteacherDataTable"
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
    Partial Public Class subteacherRow
        Inherits Global.System.Data.DataRow
        
        Private tablesubteacher As subteacherDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesubteacher = CType(Me.Table,subteacherDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OPENING() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.OPENINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPENING' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.OPENINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOSING() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.CLOSINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOSING' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.CLOSINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF1() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF1' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF2() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF2' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF3() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF3' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF4() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF4' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF5() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF5' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF6() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF6' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF7() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF7' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF8() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF8' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF9() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF9' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF10() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF10' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF11() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF11' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF12() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF12' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF13() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF13' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF14() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF14' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SUBF15() As String
            Get
                Try 
                    Return CType(Me(Me.tablesubteacher.SUBF15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SUBF15' in table 'subteacher' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesubteacher.SUBF15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GHTY() As Decimal
            Get
                Return CType(Me(Me.tablesubteacher.GHTYColumn),Decimal)
            End Get
            Set
                Me(Me.tablesubteacher.GHTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOPENINGNull() As Boolean
            Return Me.IsNull(Me.tablesubteacher.OPENINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOPENINGNull()
            Me(Me.tablesubteacher.OPENINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOSINGNull() As Boolean
            Return Me.IsNull(Me.tablesubteacher.CLOSINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOSINGNull()
            Me(Me.tablesubteacher.CLOSINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF1Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF1Null()
            Me(Me.tablesubteacher.SUBF1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF2Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF2Null()
            Me(Me.tablesubteacher.SUBF2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF3Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF3Null()
            Me(Me.tablesubteacher.SUBF3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF4Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF4Null()
            Me(Me.tablesubteacher.SUBF4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF5Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF5Null()
            Me(Me.tablesubteacher.SUBF5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF6Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF6Null()
            Me(Me.tablesubteacher.SUBF6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF7Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF7Null()
            Me(Me.tablesubteacher.SUBF7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF8Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF8Null()
            Me(Me.tablesubteacher.SUBF8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF9Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF9Null()
            Me(Me.tablesubteacher.SUBF9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF10Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF10Null()
            Me(Me.tablesubteacher.SUBF10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF11Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF11Null()
            Me(Me.tablesubteacher.SUBF11Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF12Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF12Null()
            Me(Me.tablesubteacher.SUBF12Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF13Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF13Null()
            Me(Me.tablesubteacher.SUBF13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF14Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF14Null()
            Me(Me.tablesubteacher.SUBF14Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSUBF15Null() As Boolean
            Return Me.IsNull(Me.tablesubteacher.SUBF15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSUBF15Null()
            Me(Me.tablesubteacher.SUBF15Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class subteacherRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As subteacherRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As subteacherRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As subteacherRow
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
