Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class schoolRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property btd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.btdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'btd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.bteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property btf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.btfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'btf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property btg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.btgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'btg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.btgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property pte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.pteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.pteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ptg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ptgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ptg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ptgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gtg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.gtgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gtg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gtgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.htaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property htb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.htbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'htb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property htc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.htcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'htc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property htd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.htdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'htd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.hteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.hteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property htf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.htfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'htf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property htg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.htgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'htg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.htgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rtb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rtc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rtd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rte' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rtf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rtg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.rtgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rtg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.rtgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.staColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sta' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.staColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.stbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.stbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.stcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.stcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property std() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.stdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'std' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.stdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ste() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.steColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ste' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.steColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.stfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.stfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property stg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.stgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.stgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ata() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ataColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ata' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ataColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atb() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.atbColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.atbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.atcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.atcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.atdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.atdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ate' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.atfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.atfColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property atg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.atgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'atg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.atgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ttt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.tttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ttt' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.tttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ttg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ttgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ttg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ttgColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
