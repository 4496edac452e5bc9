Option Strict Off
Option Explicit On

Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class schoolRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ltt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.lttColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ltt' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.lttColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ltg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableschool.ltgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ltg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ltgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tuition() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.tuitionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tuition' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.tuitionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transport() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.transportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transport' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.transportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property games() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.gamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'games' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.gamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lunch() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.lunchColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lunch' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.lunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property library() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.libraryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'library' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.libraryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ximina() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ximinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ximina' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ximinaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property uniform() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.uniformColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'uniform' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.uniformColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property boarding() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.boardingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'boarding' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.boardingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ad() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.adColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ad' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.adColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bd() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cd() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ae() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.aeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ae' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.aeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property be() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.beColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'be' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.beColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ce() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ce' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ag() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.agColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ag' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.agColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cg() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cg' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ah() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ahColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ah' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bh() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bhColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bh' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bhColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ch() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.chColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ch' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.chColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ai() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.aiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ai' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.aiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bi() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.biColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bi' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.biColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ci() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ciColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ci' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ciColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aj() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.ajColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aj' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.ajColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bj() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bj' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cj() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cjColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cj' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property am() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.amColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'am' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.amColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bm() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bm' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cm() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cm' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property an() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.anColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'an' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.anColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bn() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bn' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cn() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cn' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ao() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.aoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ao' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.aoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bo() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.boColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bo' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.boColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property co() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.coColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'co' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.coColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ap() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.apColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ap' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.apColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bp() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bp' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cp() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cp' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property aq() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.aqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'aq' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.aqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bq() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.bqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bq' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.bqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cq() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.cqColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cq' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.cqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qa() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qa' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qb() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qbColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qb' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qbColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qc() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qc' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qd() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qd' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qe() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qe' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qf() As String
            Get
                Try 
                    Return CType(Me(Me.tableschool.qfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'qf' in table 'school' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableschool.qfColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
