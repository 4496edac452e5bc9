Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database2DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableveri As veriDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property veri() As veriDataTable
        Get
            Return Me.tableveri
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Database2DataSet = CType(MyBase.Clone,Database2DataSet)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableveri = CType(MyBase.Tables("veri"),veriDataTable)
        If (Not (Me.tableveri) Is Nothing) Then
            Me.tableveri.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database2DataSet.xsd"
        Me.EnforceConstraints = true
        Me.tableveri = New veriDataTable()
        MyBase.Tables.Add(Me.tableveri)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class veriDataTable
        Inherits Global.System.Data.TypedTableBase(Of veriRow)
        
        Private columnst1 As Global.System.Data.DataColumn
        
        Private columnst2 As Global.System.Data.DataColumn
        
        Private columnst3 As Global.System.Data.DataColumn
        
        Private columnst4 As Global.System.Data.DataColumn
        
        Private columnst5 As Global.System.Data.DataColumn
        
        Private columnst6 As Global.System.Data.DataColumn
        
        Private columnst7 As Global.System.Data.DataColumn
        
        Private columnst8 As Global.System.Data.DataColumn
        
        Private columnzv As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "veri"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New veriDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnst1 = MyBase.Columns("st1")
            Me.columnst2 = MyBase.Columns("st2")
            Me.columnst3 = MyBase.Columns("st3")
            Me.columnst4 = MyBase.Columns("st4")
            Me.columnst5 = MyBase.Columns("st5")
            Me.columnst6 = MyBase.Columns("st6")
            Me.columnst7 = MyBase.Columns("st7")
            Me.columnst8 = MyBase.Columns("st8")
            Me.columnzv = MyBase.Columns("zv")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnst1 = New Global.System.Data.DataColumn("st1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst1)
            Me.columnst2 = New Global.System.Data.DataColumn("st2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst2)
            Me.columnst3 = New Global.System.Data.DataColumn("st3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst3)
            Me.columnst4 = New Global.System.Data.DataColumn("st4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst4)
            Me.columnst5 = New Global.System.Data.DataColumn("st5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst5)
            Me.columnst6 = New Global.System.Data.DataColumn("st6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst6)
            Me.columnst7 = New Global.System.Data.DataColumn("st7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst7)
            Me.columnst8 = New Global.System.Data.DataColumn("st8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst8)
            Me.columnzv = New Global.System.Data.DataColumn("zv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzv)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnzv}, true))
            Me.columnst1.MaxLength = 100
            Me.columnst2.MaxLength = 100
            Me.columnst3.MaxLength = 100
            Me.columnst4.MaxLength = 100
            Me.columnst5.MaxLength = 100
            Me.columnst6.MaxLength = 100
            Me.columnst7.MaxLength = 100
            Me.columnst8.MaxLength = 100
            Me.columnzv.AllowDBNull = false
            Me.columnzv.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New veriRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(veriRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class veriRow
        Inherits Global.System.Data.DataRow
        
        Private tableveri As veriDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableveri = CType(Me.Table,veriDataTable)
        End Sub
    End Class
End Class
