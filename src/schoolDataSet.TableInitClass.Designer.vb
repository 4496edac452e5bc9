Partial Public Class schoolDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class schoolDataTable
        Inherits Global.System.Data.TypedTableBase(Of schoolRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnDateAdmitted = New Global.System.Data.DataColumn("DateAdmitted", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAdmitted)
            Me.columnYearofBirth = New Global.System.Data.DataColumn("YearofBirth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYearofBirth)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnCounty = New Global.System.Data.DataColumn("County", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCounty)
            Me.columnPhoneNo = New Global.System.Data.DataColumn("PhoneNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhoneNo)
            Me.columnParentName = New Global.System.Data.DataColumn("ParentName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParentName)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnFees = New Global.System.Data.DataColumn("Fees", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFees)
            Me.columnTermYearFee = New Global.System.Data.DataColumn("TermYearFee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermYearFee)
            Me.columnTotalFeePayable = New Global.System.Data.DataColumn("TotalFeePayable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFeePayable)
            Me.columnPayment = New Global.System.Data.DataColumn("Payment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayment)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnReceiptNumber = New Global.System.Data.DataColumn("ReceiptNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiptNumber)
            Me.columnForm = New Global.System.Data.DataColumn("Form", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForm)
            Me.columnstream = New Global.System.Data.DataColumn("stream", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstream)
            Me.columnWhichTerm = New Global.System.Data.DataColumn("WhichTerm", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWhichTerm)
            Me.columnThisYear = New Global.System.Data.DataColumn("ThisYear", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnThisYear)
            Me.columna = New Global.System.Data.DataColumn("a", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columna)
            Me.columnb = New Global.System.Data.DataColumn("b", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnb)
            Me.columnc = New Global.System.Data.DataColumn("c", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnc)
            Me.columnd = New Global.System.Data.DataColumn("d", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnd)
            Me.columne = New Global.System.Data.DataColumn("e", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columne)
            Me.columnf = New Global.System.Data.DataColumn("f", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnf)
            Me.columng = New Global.System.Data.DataColumn("g", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columng)
            Me.columnh = New Global.System.Data.DataColumn("h", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnh)
            Me.columni = New Global.System.Data.DataColumn("i", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columni)
            Me.columnj = New Global.System.Data.DataColumn("j", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnj)
            Me.columnk = New Global.System.Data.DataColumn("k", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnk)
            Me.columnl = New Global.System.Data.DataColumn("l", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnl)
            Me.columnm = New Global.System.Data.DataColumn("m", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.columnn = New Global.System.Data.DataColumn("n", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnn)
            Me.columno = New Global.System.Data.DataColumn("o", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columno)
            Me.columnp = New Global.System.Data.DataColumn("p", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnp)
            Me.columnq = New Global.System.Data.DataColumn("q", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnq)
            Me.columnr = New Global.System.Data.DataColumn("r", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnr)
            Me._columns = New Global.System.Data.DataColumn("s", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columns.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columns")
            Me._columns.ExtendedProperties.Add("Generator_UserColumnName", "s")
            MyBase.Columns.Add(Me._columns)
            Me.columnt = New Global.System.Data.DataColumn("t", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnt)
            Me.columnu = New Global.System.Data.DataColumn("u", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnu)
            Me.columnv = New Global.System.Data.DataColumn("v", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnv)
            Me.columnw = New Global.System.Data.DataColumn("w", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnw)
            Me.columnx = New Global.System.Data.DataColumn("x", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnx)
            Me.columny = New Global.System.Data.DataColumn("y", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columny)
            Me.columnz = New Global.System.Data.DataColumn("z", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnz)
            Me.columnza = New Global.System.Data.DataColumn("za", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnza)
            Me.columnzb = New Global.System.Data.DataColumn("zb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzb)
            Me.columnzc = New Global.System.Data.DataColumn("zc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzc)
            Me.columnzd = New Global.System.Data.DataColumn("zd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzd)
            Me.columnze = New Global.System.Data.DataColumn("ze", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnze)
            Me.columnzf = New Global.System.Data.DataColumn("zf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzf)
            Me.columnzg = New Global.System.Data.DataColumn("zg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzg)
            Me.columnzh = New Global.System.Data.DataColumn("zh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzh)
            Me.columnzi = New Global.System.Data.DataColumn("zi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzi)
            Me.columnzj = New Global.System.Data.DataColumn("zj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnzj)
            Me.columnmta = New Global.System.Data.DataColumn("mta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmta)
            Me.columnmtb = New Global.System.Data.DataColumn("mtb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtb)
            Me.columnmtc = New Global.System.Data.DataColumn("mtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtc)
            Me.columnmtd = New Global.System.Data.DataColumn("mtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtd)
            Me.columnmte = New Global.System.Data.DataColumn("mte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmte)
            Me.columnmtf = New Global.System.Data.DataColumn("mtf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtf)
            Me.columnmtg = New Global.System.Data.DataColumn("mtg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmtg)
            Me.columneta = New Global.System.Data.DataColumn("eta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneta)
            Me.columnetb = New Global.System.Data.DataColumn("etb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetb)
            Me.columnetc = New Global.System.Data.DataColumn("etc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetc)
            Me.columnetd = New Global.System.Data.DataColumn("etd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetd)
            Me.columnete = New Global.System.Data.DataColumn("ete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnete)
            Me.columnetf = New Global.System.Data.DataColumn("etf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetf)
            Me.columnetg = New Global.System.Data.DataColumn("etg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnetg)
            Me.columnkta = New Global.System.Data.DataColumn("kta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkta)
            Me.columnktb = New Global.System.Data.DataColumn("ktb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktb)
            Me.columnktc = New Global.System.Data.DataColumn("ktc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktc)
            Me.columnktd = New Global.System.Data.DataColumn("ktd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktd)
            Me.columnkte = New Global.System.Data.DataColumn("kte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkte)
            Me.columnktf = New Global.System.Data.DataColumn("ktf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktf)
            Me.columnktg = New Global.System.Data.DataColumn("ktg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnktg)
            Me.columncta = New Global.System.Data.DataColumn("cta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncta)
            Me.columnctb = New Global.System.Data.DataColumn("ctb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctb)
            Me.columnctc = New Global.System.Data.DataColumn("ctc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctc)
            Me.columnctd = New Global.System.Data.DataColumn("ctd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctd)
            Me.columncte = New Global.System.Data.DataColumn("cte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncte)
            Me.columnctf = New Global.System.Data.DataColumn("ctf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctf)
            Me.columnctg = New Global.System.Data.DataColumn("ctg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctg)
            Me.columnbta = New Global.System.Data.DataColumn("bta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbta)
            Me.columnbtb = New Global.System.Data.DataColumn("btb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtb)
            Me.columnbtc = New Global.System.Data.DataColumn("btc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtc)
            Me.columnbtd = New Global.System.Data.DataColumn("btd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtd)
            Me.columnbte = New Global.System.Data.DataColumn("bte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbte)
            Me.columnbtf = New Global.System.Data.DataColumn("btf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtf)
            Me.columnbtg = New Global.System.Data.DataColumn("btg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbtg)
            Me.columnpta = New Global.System.Data.DataColumn("pta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpta)
            Me.columnptb = New Global.System.Data.DataColumn("ptb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptb)
            Me.columnptc = New Global.System.Data.DataColumn("ptc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptc)
            Me.columnptd = New Global.System.Data.DataColumn("ptd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptd)
            Me.columnpte = New Global.System.Data.DataColumn("pte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpte)
            Me.columnptf = New Global.System.Data.DataColumn("ptf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptf)
            Me.columnptg = New Global.System.Data.DataColumn("ptg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptg)
            Me.columngta = New Global.System.Data.DataColumn("gta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngta)
            Me.columngtb = New Global.System.Data.DataColumn("gtb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtb)
            Me.columngtc = New Global.System.Data.DataColumn("gtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtc)
            Me.columngtd = New Global.System.Data.DataColumn("gtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtd)
            Me.columngte = New Global.System.Data.DataColumn("gte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngte)
            Me.columngtf = New Global.System.Data.DataColumn("gtf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtf)
            Me.columngtg = New Global.System.Data.DataColumn("gtg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngtg)
            Me.columnhta = New Global.System.Data.DataColumn("hta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhta)
            Me.columnhtb = New Global.System.Data.DataColumn("htb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhtb)
            Me.columnhtc = New Global.System.Data.DataColumn("htc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhtc)
            Me.columnhtd = New Global.System.Data.DataColumn("htd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhtd)
            Me.columnhte = New Global.System.Data.DataColumn("hte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhte)
            Me.columnhtf = New Global.System.Data.DataColumn("htf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhtf)
            Me.columnhtg = New Global.System.Data.DataColumn("htg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhtg)
            Me.columnrta = New Global.System.Data.DataColumn("rta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrta)
            Me.columnrtb = New Global.System.Data.DataColumn("rtb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtb)
            Me.columnrtc = New Global.System.Data.DataColumn("rtc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtc)
            Me.columnrtd = New Global.System.Data.DataColumn("rtd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtd)
            Me.columnrte = New Global.System.Data.DataColumn("rte", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrte)
            Me.columnrtf = New Global.System.Data.DataColumn("rtf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtf)
            Me.columnrtg = New Global.System.Data.DataColumn("rtg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrtg)
            Me.columnsta = New Global.System.Data.DataColumn("sta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsta)
            Me.columnstb = New Global.System.Data.DataColumn("stb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstb)
            Me.columnstc = New Global.System.Data.DataColumn("stc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstc)
            Me.columnstd = New Global.System.Data.DataColumn("std", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstd)
            Me.columnste = New Global.System.Data.DataColumn("ste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnste)
            Me.columnstf = New Global.System.Data.DataColumn("stf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstf)
            Me.columnstg = New Global.System.Data.DataColumn("stg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstg)
            Me.columnata = New Global.System.Data.DataColumn("ata", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnata)
            Me.columnatb = New Global.System.Data.DataColumn("atb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatb)
            Me.columnatc = New Global.System.Data.DataColumn("atc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatc)
            Me.columnatd = New Global.System.Data.DataColumn("atd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatd)
            Me.columnate = New Global.System.Data.DataColumn("ate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnate)
            Me.columnatf = New Global.System.Data.DataColumn("atf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatf)
            Me.columnatg = New Global.System.Data.DataColumn("atg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatg)
            Me.columnttt = New Global.System.Data.DataColumn("ttt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttt)
            Me.columnttg = New Global.System.Data.DataColumn("ttg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnttg)
            Me.columnltt = New Global.System.Data.DataColumn("ltt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnltt)
            Me.columnltg = New Global.System.Data.DataColumn("ltg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnltg)
            Me.columntuition = New Global.System.Data.DataColumn("tuition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntuition)
            Me.columntransport = New Global.System.Data.DataColumn("transport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntransport)
            Me.columngames = New Global.System.Data.DataColumn("games", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngames)
            Me.columnlunch = New Global.System.Data.DataColumn("lunch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlunch)
            Me.columnlibrary = New Global.System.Data.DataColumn("library", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibrary)
            Me.columnximina = New Global.System.Data.DataColumn("ximina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnximina)
            Me.columnuniform = New Global.System.Data.DataColumn("uniform", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnuniform)
            Me.columnboarding = New Global.System.Data.DataColumn("boarding", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnboarding)
            Me.columnad = New Global.System.Data.DataColumn("ad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnad)
            Me.columnbd = New Global.System.Data.DataColumn("bd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbd)
            Me.columncd = New Global.System.Data.DataColumn("cd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncd)
            Me.columnae = New Global.System.Data.DataColumn("ae", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnae)
            Me.columnbe = New Global.System.Data.DataColumn("be", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbe)
            Me.columnce = New Global.System.Data.DataColumn("ce", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnce)
            Me.columnag = New Global.System.Data.DataColumn("ag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnag)
            Me.columnbg = New Global.System.Data.DataColumn("bg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbg)
            Me.columncg = New Global.System.Data.DataColumn("cg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncg)
            Me.columnah = New Global.System.Data.DataColumn("ah", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnah)
            Me.columnbh = New Global.System.Data.DataColumn("bh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbh)
            Me.columnch = New Global.System.Data.DataColumn("ch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnch)
            Me.columnai = New Global.System.Data.DataColumn("ai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnai)
            Me.columnbi = New Global.System.Data.DataColumn("bi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbi)
            Me.columnci = New Global.System.Data.DataColumn("ci", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnci)
            Me.columnaj = New Global.System.Data.DataColumn("aj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaj)
            Me.columnbj = New Global.System.Data.DataColumn("bj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbj)
            Me.columncj = New Global.System.Data.DataColumn("cj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncj)
            Me.columnam = New Global.System.Data.DataColumn("am", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnam)
            Me.columnbm = New Global.System.Data.DataColumn("bm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbm)
            Me.columncm = New Global.System.Data.DataColumn("cm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncm)
            Me.columnan = New Global.System.Data.DataColumn("an", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnan)
            Me.columnbn = New Global.System.Data.DataColumn("bn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbn)
            Me.columncn = New Global.System.Data.DataColumn("cn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncn)
            Me.columnao = New Global.System.Data.DataColumn("ao", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnao)
            Me.columnbo = New Global.System.Data.DataColumn("bo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbo)
            Me.columnco = New Global.System.Data.DataColumn("co", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnco)
            Me.columnap = New Global.System.Data.DataColumn("ap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnap)
            Me.columnbp = New Global.System.Data.DataColumn("bp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbp)
            Me.columncp = New Global.System.Data.DataColumn("cp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncp)
            Me.columnaq = New Global.System.Data.DataColumn("aq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaq)
            Me.columnbq = New Global.System.Data.DataColumn("bq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbq)
            Me.columncq = New Global.System.Data.DataColumn("cq", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncq)
            Me.columnqa = New Global.System.Data.DataColumn("qa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqa)
            Me.columnqb = New Global.System.Data.DataColumn("qb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqb)
            Me.columnqc = New Global.System.Data.DataColumn("qc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqc)
            Me.columnqd = New Global.System.Data.DataColumn("qd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqd)
            Me.columnqe = New Global.System.Data.DataColumn("qe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqe)
            Me.columnqf = New Global.System.Data.DataColumn("qf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqf)
            Me.columnqg = New Global.System.Data.DataColumn("qg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqg)
            Me.columnqh = New Global.System.Data.DataColumn("qh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqh)
            Me.columnqi = New Global.System.Data.DataColumn("qi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqi)
            Me.columnqj = New Global.System.Data.DataColumn("qj", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqj)
            Me.columnqk = New Global.System.Data.DataColumn("qk", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqk)
            Me.columnpa = New Global.System.Data.DataColumn("pa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpa)
            Me.columnpb = New Global.System.Data.DataColumn("pb", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpb)
            Me.columnpc = New Global.System.Data.DataColumn("pc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpc)
            Me.columnpd = New Global.System.Data.DataColumn("pd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpd)
            Me.columnpe = New Global.System.Data.DataColumn("pe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpe)
            Me.columnpf = New Global.System.Data.DataColumn("pf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpf)
            Me.columnpg = New Global.System.Data.DataColumn("pg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpg)
            Me.columnTotalMarks = New Global.System.Data.DataColumn("TotalMarks", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMarks)
            Me.columnCPos = New Global.System.Data.DataColumn("CPos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCPos)
            Me.columnSPos = New Global.System.Data.DataColumn("SPos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSPos)
            Me.columnAVECL = New Global.System.Data.DataColumn("AVECL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAVECL)
            Me.columnSTRve = New Global.System.Data.DataColumn("STRve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTRve)
            Me.columnvff = New Global.System.Data.DataColumn("vff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvff)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnFullName.MaxLength = 100
            Me.columnDateAdmitted.MaxLength = 100
            Me.columnYearofBirth.MaxLength = 100
            Me.columnAddress.MaxLength = 100
            Me.columnCountry.MaxLength = 100
            Me.columnCounty.MaxLength = 100
            Me.columnPhoneNo.MaxLength = 100
            Me.columnParentName.MaxLength = 100
            Me.columnBalance.MaxLength = 100
            Me.columnFees.MaxLength = 100
            Me.columnTermYearFee.MaxLength = 100
            Me.columnTotalFeePayable.MaxLength = 100
            Me.columnPayment.MaxLength = 100
            Me.columnPayDate.MaxLength = 100
            Me.columnReceiptNumber.MaxLength = 100
            Me.columnForm.MaxLength = 100
            Me.columnstream.MaxLength = 100
            Me.columne.MaxLength = 100
            Me.columnl.MaxLength = 100
            Me.columnm.MaxLength = 100
            Me.columnn.MaxLength = 100
            Me.columno.MaxLength = 100
            Me.columnp.MaxLength = 100
            Me.columnq.MaxLength = 100
            Me.columnr.MaxLength = 100
            Me._columns.MaxLength = 100
            Me.columnt.MaxLength = 100
            Me.columnu.MaxLength = 100
            Me.columnv.MaxLength = 100
            Me.columnw.MaxLength = 100
            Me.columnx.MaxLength = 100
            Me.columny.MaxLength = 100
            Me.columnz.MaxLength = 100
            Me.columnza.MaxLength = 100
            Me.columnzb.MaxLength = 100
            Me.columnzc.MaxLength = 100
            Me.columnzd.MaxLength = 100
            Me.columnze.MaxLength = 100
            Me.columnzf.MaxLength = 100
            Me.columnzg.MaxLength = 100
            Me.columnzh.MaxLength = 100
            Me.columnzi.MaxLength = 100
            Me.columnzj.MaxLength = 100
            Me.columnmtf.MaxLength = 100
            Me.columnmtg.MaxLength = 100
            Me.columnetf.MaxLength = 100
            Me.columnetg.MaxLength = 100
            Me.columnktf.MaxLength = 100
            Me.columnctf.MaxLength = 100
            Me.columnbtf.MaxLength = 100
            Me.columnptf.MaxLength = 100
            Me.columngtf.MaxLength = 100
            Me.columnhtf.MaxLength = 100
            Me.columnrtf.MaxLength = 100
            Me.columnstf.MaxLength = 100
            Me.columnatf.MaxLength = 100
            Me.columnttg.MaxLength = 100
            Me.columntuition.MaxLength = 100
            Me.columntransport.MaxLength = 100
            Me.columngames.MaxLength = 100
            Me.columnlunch.MaxLength = 100
            Me.columnlibrary.MaxLength = 100
            Me.columnximina.MaxLength = 100
            Me.columnuniform.MaxLength = 100
            Me.columnboarding.MaxLength = 100
            Me.columnad.MaxLength = 100
            Me.columnbd.MaxLength = 100
            Me.columncd.MaxLength = 100
            Me.columnae.MaxLength = 100
            Me.columnbe.MaxLength = 100
            Me.columnce.MaxLength = 100
            Me.columnag.MaxLength = 100
            Me.columnbg.MaxLength = 100
            Me.columncg.MaxLength = 100
            Me.columnah.MaxLength = 100
            Me.columnbh.MaxLength = 100
            Me.columnch.MaxLength = 100
            Me.columnai.MaxLength = 100
            Me.columnbi.MaxLength = 100
            Me.columnci.MaxLength = 100
            Me.columnaj.MaxLength = 100
            Me.columnbj.MaxLength = 100
            Me.columncj.MaxLength = 100
            Me.columnam.MaxLength = 100
            Me.columnbm.MaxLength = 100
            Me.columncm.MaxLength = 100
            Me.columnan.MaxLength = 100
            Me.columnbn.MaxLength = 100
            Me.columncn.MaxLength = 100
            Me.columnao.MaxLength = 100
            Me.columnbo.MaxLength = 100
            Me.columnco.MaxLength = 100
            Me.columnap.MaxLength = 100
            Me.columnbp.MaxLength = 100
            Me.columncp.MaxLength = 100
            Me.columnaq.MaxLength = 100
            Me.columnbq.MaxLength = 100
            Me.columncq.MaxLength = 100
            Me.columnqa.MaxLength = 100
            Me.columnqb.MaxLength = 100
            Me.columnqc.MaxLength = 100
            Me.columnqd.MaxLength = 100
            Me.columnqe.MaxLength = 100
            Me.columnqf.MaxLength = 100
            Me.columnqg.MaxLength = 100
            Me.columnqh.MaxLength = 100
            Me.columnqi.MaxLength = 100
            Me.columnqj.MaxLength = 100
            Me.columnqk.MaxLength = 100
            Me.columnpf.MaxLength = 100
            Me.columnAVECL.MaxLength = 100
            Me.columnSTRve.MaxLength = 100
            Me.columnvff.MaxLength = 100
        End Sub
        
    End Class
    
End Class
