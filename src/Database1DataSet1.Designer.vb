Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Database1DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class Database1DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableinforma As informaDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property informa() As informaDataTable
        Get
            Return Me.tableinforma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Database1DataSet1 = CType(MyBase.Clone,Database1DataSet1)
        cln.InitVars
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Sub InitVars()
        Me.tableinforma = CType(MyBase.Tables("informa"),informaDataTable)
        If (Not (Me.tableinforma) Is Nothing) Then
            Me.tableinforma.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Database1DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Database1DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.tableinforma = New informaDataTable()
        MyBase.Tables.Add(Me.tableinforma)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class informaDataTable
        Inherits Global.System.Data.TypedTableBase(Of informaRow)
        
        Private columnstatesname As Global.System.Data.DataColumn
        
        Private columnboxno As Global.System.Data.DataColumn
        
        Private columnregio As Global.System.Data.DataColumn
        
        Private columntelno As Global.System.Data.DataColumn
        
        Private columnemailno As Global.System.Data.DataColumn
        
        Private columnqt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "informa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property statesnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstatesname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boxnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboxno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property telnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New informaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnstatesname = MyBase.Columns("statesname")
            Me.columnboxno = MyBase.Columns("boxno")
            Me.columnregio = MyBase.Columns("regio")
            Me.columntelno = MyBase.Columns("telno")
            Me.columnemailno = MyBase.Columns("emailno")
            Me.columnqt = MyBase.Columns("qt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnstatesname = New Global.System.Data.DataColumn("statesname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstatesname)
            Me.columnboxno = New Global.System.Data.DataColumn("boxno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboxno)
            Me.columnregio = New Global.System.Data.DataColumn("regio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregio)
            Me.columntelno = New Global.System.Data.DataColumn("telno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelno)
            Me.columnemailno = New Global.System.Data.DataColumn("emailno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailno)
            Me.columnqt = New Global.System.Data.DataColumn("qt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnqt}, true))
            Me.columnstatesname.MaxLength = 100
            Me.columnboxno.MaxLength = 100
            Me.columnregio.MaxLength = 100
            Me.columntelno.MaxLength = 100
            Me.columnemailno.MaxLength = 100
            Me.columnqt.AllowDBNull = false
            Me.columnqt.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New informaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(informaRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class informaRow
        Inherits Global.System.Data.DataRow
        
        Private tableinforma As informaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableinforma = CType(Me.Table,informaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property statesname() As String
            Get
                Try 
                    Return CType(Me(Me.tableinforma.statesnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'statesname' in table 'informa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinforma.statesnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boxno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinforma.boxnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boxno' in table 'informa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinforma.boxnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property regio() As String
            Get
                Try 
                    Return CType(Me(Me.tableinforma.regioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'regio' in table 'informa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinforma.regioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property telno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinforma.telnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'telno' in table 'informa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinforma.telnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailno() As String
            Get
                Try 
                    Return CType(Me(Me.tableinforma.emailnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailno' in table 'informa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableinforma.emailnoColumn) = value
            End Set
        End Property
    End Class
End Class
