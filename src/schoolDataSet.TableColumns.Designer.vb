Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class schoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of schoolRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mtgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmtg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columneta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property eteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property etgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnetg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ktgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnktg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property btgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbtg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gtgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngtg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhtb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhtf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property htgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhtg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrte
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rtgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrtg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property staColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property steColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnste
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property stgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnstg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnata
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property atbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property atcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property atdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property atfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property atgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ttgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnttg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnltt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ltgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnltg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tuitionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntuition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntransport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libraryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibrary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ximinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnximina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property uniformColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuniform
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boardingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnboarding
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnae
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property beColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnce
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property agColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property chColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property biColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ciColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnci
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ajColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property anColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnao
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property boColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property coColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property apColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property aqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qhColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property qkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqk
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property paColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pbColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property peColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpf
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotalMarksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalMarks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AVECLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAVECL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STRveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTRve
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvff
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As schoolRow
            Get
                Return CType(Me.Rows(index),schoolRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddschoolRow(ByVal row As schoolRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
