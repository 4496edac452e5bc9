Option Strict Off
Option Explicit On

Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class schoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of schoolRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewschoolRow() As schoolRow
            Return CType(Me.NewRow,schoolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New schoolRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(schoolRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent schoolRowChanged(Me, New schoolRowChangeEvent(CType(e.Row,schoolRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent schoolRowChanging(Me, New schoolRowChangeEvent(CType(e.Row,schoolRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent schoolRowDeleted(Me, New schoolRowChangeEvent(CType(e.Row,schoolRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent schoolRowDeleting(Me, New schoolRowChangeEvent(CType(e.Row,schoolRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveschoolRow(ByVal row As schoolRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As schoolDataSet = New schoolDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "schoolDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class schoolRow
        Inherits Global.System.Data.DataRow
        
        Private tableschool As schoolDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableschool = CType(Me.Table,schoolDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Decimal
            Get
                Return CType(Me(Me.tableschool.IDColumn),Decimal)
            End Get
            Set
                Me(Me.tableschool.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateAdmitted() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.DateAdmittedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateAdmitted' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.DateAdmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YearofBirth() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.YearofBirthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearofBirth' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.YearofBirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property County() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.CountyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'County' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.CountyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhoneNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.PhoneNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhoneNo' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.PhoneNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ParentName() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ParentNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParentName' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ParentNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.BalanceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fees() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.FeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fees' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.FeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TermYearFee() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.TermYearFeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TermYearFee' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.TermYearFeeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalFeePayable() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.TotalFeePayableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalFeePayable' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.TotalFeePayableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Payment() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.PaymentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Payment' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.PaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.PayDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDate' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiptNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ReceiptNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiptNumber' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ReceiptNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Form() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.FormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Form' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.FormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stream() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.streamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stream' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.streamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WhichTerm() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.WhichTermColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhichTerm' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.WhichTermColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ThisYear() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ThisYearColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThisYear' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ThisYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property a() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.aColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'a' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.aColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property b() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.bColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'b' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property c() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.cColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'c' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property d() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.dColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.dColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property e() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.eColumn),String)
                Catch castError As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'e' in table 'school' is DBNull.", castError)
                End Try
            End Get
            Set
                Me(Me.tableschool.eColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property f() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.fColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'f' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.fColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property g() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'g' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property h() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.hColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'h' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.hColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property i() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.iColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'i' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.iColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property j() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.jColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'j' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.jColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property k() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.kColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'k' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.kColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property l() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.lColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'l' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.lColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property m() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.mColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'm' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property n() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.nColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'n' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.nColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property o() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.oColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'o' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.oColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.pColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'p' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.pColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property q() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'q' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property r() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.rColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'r' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
