''' <summary>projt: the year, term and stream procedures that frmMain marks for it, and the reports.</summary>
Public Class ProjtTests

    Private Shared Function Pupil(ByVal number As Integer) As DataRow
        ' Each call reads the pupil again, so assertions see what was saved and not a cached row.
        Return SchoolData.schoolData.DataModule.GetPup(number).Tables("school").Rows(0)
    End Function

    Private Shared Function Posted() As SchoolApp.Database1DataSet5.postedDataTable
        Dim table As New SchoolApp.Database1DataSet5.postedDataTable()
        ' The table is read again each time, so the values checked are the stored ones.
        Call New SchoolApp.Database1DataSet5TableAdapters.postedTableAdapter().Fill(table)
        Return table
    End Function

    ''' <summary>Starts with stream names stored and logs in.</summary>
    Private Shared Function StartWithStreams() As SchoolApp.frmMain
        Dim streams As New SchoolApp.Database2DataSet()
        Dim adapter As New SchoolApp.Database2DataSetTableAdapters.veriTableAdapter()
        adapter.Fill(streams.veri)
        ' The six names go into the first six columns as streams 1 to 6, so HILL is stream 5 and
        ' is used later as F1HILL.
        streams.veri(0).ItemArray = {"EAST", "WEST", "NORTH", "SOUTH", "HILL", "VALLEY", Nothing, Nothing, 1D}
        adapter.Update(streams.veri)
        Dim main As SchoolApp.frmMain = Ui.Start()
        Ui.LogIn(main, "1234")
        Return main
    End Function

    <Fact>
    Public Sub ANewYearPromotesAndAYearResetDemotes()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartWithStreams()
                   Dim data As SchoolData.schoolData = SchoolData.schoolData.DataModule
                   SchoolDataTests.AddStudent(data, "JOHN", "F1", "F1EAST")
                   SchoolDataTests.AddStudent(data, "MARY", "F6", "F6WEST")
                   main.TermyrToolStripMenuItem.PerformClick()
                   main.TextBox6.Text = "1234"
                   main.Button11.PerformClick()
                   Using boxes As New Boxes(DialogResult.OK)
                       ' Picking 2027 opens projt for a new year, and its Button1 runs the change.
                       main.ComboBox1.SelectedItem = "2027"
                   End Using
                   Assert.True(Ui.Forms.projt.Visible)
                   Ui.Forms.projt.Button1.PerformClick()
                   ' JOHN moves from F1EAST to F2EAST, keeping his stream name. MARY is already in
                   ' F6 and stays there.
                   Assert.Equal({"F2", "F2EAST", "F6", "F6WEST"}, {Pupil(1)("Form"), Pupil(1)("stream"), Pupil(2)("Form"), Pupil(2)("stream")})
                   Assert.Equal("2027", Posted()(0)("clove"))
                   Assert.Equal("2027", main.Labyer.Text)
                   ' Once the year is applied, it is stored in posted as clove, shown in Labyer,
                   ' and the pending label Lchyear is cleared.
                   Assert.Equal("", main.Lchyear.Text)

                   ' PAUL joins F1 after the promotion, so the reset can show what happens at the
                   ' lowest form.
                   SchoolDataTests.AddStudent(data, "PAUL", "F1", "F1HILL")
                   main.ChangeToolStripMenuItem.PerformClick()
                   ' The reset accepts "4321", which the term and year panel turns down as a login
                   ' password.
                   main.Treset.Text = "4321"
                   main.Btivate.PerformClick()
                   Using boxes As New Boxes(DialogResult.OK)
                       main.Button6.PerformClick()
                   End Using
                   Ui.Forms.projt.Button1.PerformClick()
                   ' The reset moves JOHN from F2 back to F1 and MARY from F6 to F5, while PAUL,
                   ' already in F1, stays in F1HILL.
                   Assert.Equal({"F1", "F1EAST", "F5", "F5WEST", "F1", "F1HILL"}, {Pupil(1)("Form"), Pupil(1)("stream"), Pupil(2)("Form"), Pupil(2)("stream"), Pupil(3)("Form"), Pupil(3)("stream")})
                   Assert.Equal("Yr reset", main.Button6.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewTermIsStoredAndCancelChangesNothing()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartWithStreams()
                   main.TermyrToolStripMenuItem.PerformClick()
                   main.TextBox6.Text = "1234"
                   main.Button11.PerformClick()
                   Using boxes As New Boxes(DialogResult.OK)
                       ' TERM 2 is chosen and then dropped with projt's Button2, so river stays
                       ' empty and the pending label Lnewte is cleared.
                       main.ComboBox2.SelectedItem = "TERM 2"
                   End Using
                   Ui.Forms.projt.Button2.PerformClick()
                   Assert.Equal(DBNull.Value, Posted()(0)("river"))
                   Assert.Equal("", main.Lnewte.Text)

                   Using boxes As New Boxes(DialogResult.OK)
                       main.ComboBox2.SelectedItem = "TERM 3"
                   End Using
                   ' This time Button1 confirms, so TERM 3 is stored in posted and shown in
                   ' Labeterm.
                   Ui.Forms.projt.Button1.PerformClick()
                   Assert.Equal("TERM 3", Posted()(0)("river"))
                   Assert.Equal("TERM 3", main.Labeterm.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RenamedStreamsAreStoredAndStudentsFollowThem()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartWithStreams()
                   Dim data As SchoolData.schoolData = SchoolData.schoolData.DataModule
                   SchoolDataTests.AddStudent(data, "JOHN", "F1", "F1EAST")
                   SchoolDataTests.AddStudent(data, "MARY", "F2", "F2WEST")
                   main.ClassStreamsToolStripMenuItem.PerformClick()
                   Dim streams As SchoolApp.Form3 = Ui.Forms.Form3
                   ' Form3 takes "4321" through Button3 before the names can be edited. After that
                   ' the first two stream names are swapped.
                   streams.TextBox7.Text = "4321"
                   streams.Button3.PerformClick()
                   streams.TextBox1.Text = "WEST"
                   streams.TextBox2.Text = "EAST"
                   Using boxes As New Boxes(DialogResult.OK)
                       streams.Button1.PerformClick()
                   End Using
                   Ui.Forms.projt.Button1.PerformClick()

                   ' Students follow their stream's position and not its name: stream 1 is now
                   ' WEST, so F1EAST becomes F1WEST and F2WEST becomes F2EAST.
                   Assert.Equal({"F1WEST", "F2EAST"}, {Pupil(1)("stream"), Pupil(2)("stream")})
                   Dim veri As New SchoolApp.Database2DataSet()
                   Call New SchoolApp.Database2DataSetTableAdapters.veriTableAdapter().Fill(veri.veri)
                   Assert.Equal({"WEST", "EAST", "NORTH"}, veri.veri(0).ItemArray.Take(3))
                   Assert.Equal("WEST", main.St1TextBox.Text)
               End Sub)
    End Sub

    ''' <summary>The rows of verperf past the reference row 0, ADM to PARENT joined.</summary>
    Private Shared Function Performance() As String()
        Dim table As New SchoolApp.Database3DataSet2.verperfDataTable()
        Call New SchoolApp.Database3DataSet2TableAdapters.verperfTableAdapter().Fill(table)
        ' Rows are ordered by ik1 as text and their first 11 columns are joined with "|". Empty
        ' columns still appear as empty parts, as in "60||3".
        Return (From row In table Where Not Equals(row("ik1"), "0") Order By row("ik1") Select String.Join("|", row.ItemArray.Take(11))).ToArray()
    End Function

    <Fact>
    Public Sub AClassReportStoresTotalsAndPositionsAndPrintsAPageAStudent()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartWithStreams()
                   Dim data As SchoolData.schoolData = SchoolData.schoolData.DataModule
                   ' Each total is mta plus pa and leaves out mtb: 50+10=60, 70+10=80 and
                   ' 70+10=80. The F3EAST student is not in the F2 report and gets no total.
                   Dim marks() As Decimal = {50D, 70D, 70D, 90D}
                   Dim streams() As String = {"F2EAST", "F2EAST", "F2WEST", "F3EAST"}
                   For i As Integer = 0 To 3
                       SchoolDataTests.AddStudent(data, "S" & i, streams(i).Substring(0, 2), streams(i))
                       Dim ds As DataSet = data.GetPup(i + 1)
                       ds.Tables("school").Rows(0)("mta") = marks(i)
                       ds.Tables("school").Rows(0)("pa") = 10D
                       ds.Tables("school").Rows(0)("mtb") = 99D
                       data.SavePup(ds)
                   Next
                   main.CloveTextBox.Text = "2026"
                   main.RiverTextBox.Text = "TERM 1"
                   main.PostedBindingSource.EndEdit()
                   ' The year and term are saved to posted before printing, and the report copies
                   ' them into every verperf row.
                   main.PostedTableAdapter.Update(main.Database1DataSet5.posted)
                   main.RadioButton1.Checked = True
                   Dim pages As Integer = 0
                   ' The page count is reset on each run. PrintPage events are counted for F2, and
                   ' the preview is closed only after three pages, one for each F2 student.
                   Dim printF2 As Action = Sub()
                                               pages = 0
                                               main.ReportsToolStripMenuItem.PerformClick()
                                               Dim report As SchoolApp.projt = Ui.Forms.projt
                                               AddHandler report.PrintDocument1.PrintPage, Sub(sender, e) pages += 1
                                               report.ComboBox1.SelectedItem = "F2"
                                               Using boxes As New Boxes()
                                                   boxes.Handler = Sub(window)
                                                                       If TypeOf window Is PrintPreviewDialog AndAlso pages = 3 Then window.Close()
                                                                   End Sub
                                                   report.Button1.PerformClick()
                                               End Using
                                           End Sub
                   printF2()

                   Assert.Equal(3, pages)
                   Assert.Equal({60D, 80D, 80D}, {Pupil(1)("TotalMarks"), Pupil(2)("TotalMarks"), Pupil(3)("TotalMarks")})
                   ' Class positions share a place on a tie and skip the next one: 80 and 80 both
                   ' come 1st, and 60 comes 3rd.
                   Assert.Equal({3D, 1D, 1D}, {Pupil(1)("CPos"), Pupil(2)("CPos"), Pupil(3)("CPos")})
                   ' Stream positions rank within each stream: in F2EAST, 80 is 1st and 60 is 2nd,
                   ' and in F2WEST, 80 is 1st.
                   Assert.Equal({2D, 1D, 1D}, {Pupil(1)("SPos"), Pupil(2)("SPos"), Pupil(3)("SPos")})
                   Assert.Equal(DBNull.Value, Pupil(4)("TotalMarks"))
                   Assert.Equal({"1|2026|TERM 1|S0|F2EAST|60||3|2||", "2|2026|TERM 1|S1|F2EAST|80||1|1||", "3|2026|TERM 1|S2|F2WEST|80||1|1||"}, Performance())

                   ' A comment typed into Past performance stays when the class is printed again.
                   main.PerformanceToolStripMenuItem.PerformClick()
                   Assert.Equal(4, main.VerperfDataGridView.RowCount)
                   ' ik10 holds the comment, and Button7 saves it to verperf.
                   main.Database3DataSet2.verperf.First(Function(row) Equals(row("ik1"), "1"))("ik10") = "WORK HARDER"
                   main.Button7.PerformClick()
                   Dim ds1 As DataSet = data.GetPup(1)
                   ' Raising S0's mta to 75 gives a total of 85, which puts S0 1st in class. S1
                   ' and S2 then tie for 2nd, and S0 becomes 1st in F2EAST.
                   ds1.Tables("school").Rows(0)("mta") = 75D
                   data.SavePup(ds1)
                   printF2()
                   ' The reprint updates totals and positions, but the stored "WORK HARDER" in
                   ' ik10 is kept.
                   Assert.Equal({"1|2026|TERM 1|S0|F2EAST|85||1|1|WORK HARDER|", "2|2026|TERM 1|S1|F2EAST|80||2|2||", "3|2026|TERM 1|S2|F2WEST|80||2|1||"}, Performance())
               End Sub)
    End Sub
End Class
