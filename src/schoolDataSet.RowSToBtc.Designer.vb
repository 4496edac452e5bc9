Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class schoolRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.sColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 's' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.sColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property t() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.tColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 't' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.tColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property u() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.uColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'u' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.uColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property v() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.vColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'v' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.vColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property w() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.wColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'w' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.wColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property x() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.xColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'x' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.xColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property y() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.yColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'y' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.yColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property z() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'z' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property za() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'za' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zb() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zc() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zd() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ze() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ze' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zh() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zh' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zi() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ziColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zi' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ziColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property zj() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.zjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'zj' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.zjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.mteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mtg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.mtgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mtg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.mtgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property eta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.etaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'eta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property etb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.etbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property etc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.etcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property etd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.etdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.eteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ete' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.eteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property etf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.etfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property etg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.etgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'etg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.etgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ktb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ktb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ktc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ktc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ktd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ktd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property kte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.kteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.kteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ktf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ktf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ktg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ktgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ktg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ktgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.cteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ctg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ctgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ctg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ctgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.btaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property btb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.btbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'btb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property btc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.btcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'btc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btcColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
