Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database1DataSet3"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database1DataSet3
    Inherits Global.System.Data.DataSet
    
    Private tablesphot As sphotDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property sphot() As sphotDataTable
        Get
            Return Me.tablesphot
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Database1DataSet3 = CType(MyBase.Clone,Database1DataSet3)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tablesphot = CType(MyBase.Tables("sphot"),sphotDataTable)
        If (Not (Me.tablesphot) Is Nothing) Then
            Me.tablesphot.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database1DataSet3"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database1DataSet3.xsd"
        Me.EnforceConstraints = true
        Me.tablesphot = New sphotDataTable()
        MyBase.Tables.Add(Me.tablesphot)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sphotDataTable
        Inherits Global.System.Data.TypedTableBase(Of sphotRow)
        
        Private columnidf As Global.System.Data.DataColumn
        
        Private columnspics As Global.System.Data.DataColumn
        
        Private columnrtpi As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sphot"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spicsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sphotDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidf = MyBase.Columns("idf")
            Me.columnspics = MyBase.Columns("spics")
            Me.columnrtpi = MyBase.Columns("rtpi")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidf = New Global.System.Data.DataColumn("idf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidf)
            Me.columnspics = New Global.System.Data.DataColumn("spics", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspics)
            Me.columnrtpi = New Global.System.Data.DataColumn("rtpi", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtpi)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnrtpi}, true))
            Me.columnidf.MaxLength = 100
            Me.columnrtpi.AutoIncrement = true
            Me.columnrtpi.AutoIncrementSeed = -1
            Me.columnrtpi.AutoIncrementStep = -1
            Me.columnrtpi.AllowDBNull = false
            Me.columnrtpi.ReadOnly = true
            Me.columnrtpi.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sphotRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sphotRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class sphotRow
        Inherits Global.System.Data.DataRow
        
        Private tablesphot As sphotDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablesphot = CType(Me.Table,sphotDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idf() As String
            Get
                Try 
                    Return CType(Me(Me.tablesphot.idfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idf' in table 'sphot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesphot.idfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spics() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablesphot.spicsColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spics' in table 'sphot' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablesphot.spicsColumn) = value
            End Set
        End Property
    End Class
End Class
