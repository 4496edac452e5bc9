''' <summary>Exam marks and new students (Form2), and the delete screen (Form1).</summary>
Public Class StudentTests

    ''' <summary>
    ''' Reads a student's saved row back through the program's own data module, so the checks see
    ''' what was stored.
    ''' </summary>
    Private Shared Function Pupil(ByVal number As Integer) As DataRow
        Return SchoolData.schoolData.DataModule.GetPup(number).Tables("school").Rows(0)
    End Function

    ''' <summary>Term, year, streams and the first exam's maximum stored; started and logged in with student 1 in F1 EAST.</summary>
    Private Shared Function StartSetUp() As SchoolApp.frmMain
        ' The posted row's three values are replaced all together, because an ItemArray assignment
        ' needs every column.
        Dim posted As New SchoolApp.Database1DataSet5()
        Dim postedAdapter As New SchoolApp.Database1DataSet5TableAdapters.postedTableAdapter()
        postedAdapter.Fill(posted.posted)
        posted.posted(0).ItemArray = {"2026", "TERM 1", 1D}
        postedAdapter.Update(posted.posted)
        Dim streams As New SchoolApp.Database2DataSet()
        Dim streamsAdapter As New SchoolApp.Database2DataSetTableAdapters.veriTableAdapter()
        streamsAdapter.Fill(streams.veri)
        streams.veri(0)("st1") = "EAST"
        streamsAdapter.Update(streams.veri)
        Dim exams As New SchoolApp.Database3DataSet4()
        Dim examsAdapter As New SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter()
        examsAdapter.Fill(exams.rememb)
        ' cave1 is the first exam's maximum, which Form2 shows in Label2.
        exams.rememb(0)("cave1") = "100"
        examsAdapter.Update(exams.rememb)

        Dim main As SchoolApp.frmMain = Ui.Start()
        ' The student is added after Start, because Start points the data module at the test
        ' folder.
        SchoolDataTests.AddStudent(SchoolData.schoolData.DataModule, "JOHN", "F1", "F1EAST")
        Ui.LogIn(main, "1234")
        ' RadioButton1 is the term the marks tests start in. They switch to RadioButton2 to change
        ' the term.
        main.RadioButton1.Checked = True
        Return main
    End Function

    Private Shared Function OpenForm2() As SchoolApp.Form2
        ' Single finds the one open Form2 whichever instance the button showed, and throws if none
        ' or several are open.
        Return Application.OpenForms.OfType(Of SchoolApp.Form2)().Single()
    End Function

    <Fact>
    Public Sub ExamMarksAreEnteredConvertedRescaledAndSaved()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartSetUp()
                   Using boxes As New Boxes()
                       main.TextBox1.Text = "99"
                       main.btexam.PerformClick()
                       ' The number is refused with a message and leaves no marks screen open,
                       ' since OpenForm2 below then finds exactly one.
                       Assert.Contains("STUDENT NOT FOUND", boxes.All)
                   End Using
                   main.TextBox1.Text = "1"
                   main.btexam.PerformClick()
                   Ui.Pump()
                   Dim marks As SchoolApp.Form2 = OpenForm2()
                   Assert.Equal("JOHN", marks.mname.Text)
                   Assert.Equal("100", marks.Label2.Text)
                   marks.mta.Text = "45"
                   ' An out-of total that is not a number is reported, and the score stays.
                   marks.TextBox1.Text = "fifty"
                   marks.gta.Text = "37"
                   Using boxes As New Boxes()
                       marks.CheckBox7.Checked = True
                       ' A failed rescale also unticks the box again, as checked next.
                       Assert.Contains("Score not rescaled", boxes.All)
                   End Using
                   Assert.False(marks.CheckBox7.Checked)
                   Assert.Equal("37", marks.gta.Text)
                   ' 37 out of 50, rescaled to the exam's 100.
                   marks.TextBox1.Text = "50"
                   marks.CheckBox7.Checked = True
                   Assert.Equal("74", marks.gta.Text)
                   ' A rescaled subject unticked after a term change gets its own mark back, and
                   ' the other term's mark stays.
                   marks.eta.Text = "30"
                   Dim english As String = marks.etb.Text
                   marks.CheckBox2.Checked = True
                   main.RadioButton2.Checked = True
                   marks.CheckBox2.Checked = False
                   Assert.Equal({"30", english}, {marks.eta.Text, marks.etb.Text})
                   main.RadioButton1.Checked = True
                   ' 45 of 90 days attended, as a mark out of 100.
                   marks.TextBox1.Text = "90"
                   marks.hta.Text = "45"
                   marks.CheckBox8.Checked = True
                   ' 45 × 100 / 90 = 50.
                   Assert.Equal("50", marks.hta.Text)
                   ' Unticking after the term changed on the main screen gives the days back to
                   ' the box that was converted, and leaves the other term's box alone.
                   Dim second As String = marks.htb.Text
                   main.RadioButton2.Checked = True
                   marks.CheckBox8.Checked = False
                   Assert.Equal({"45", second}, {marks.hta.Text, marks.htb.Text})
                   main.RadioButton1.Checked = True
                   ' The box is ticked again in the first term, so the save stores the converted
                   ' 50, not the 45 days.
                   marks.CheckBox8.Checked = True
                   marks.ButtoSAVE.PerformClick()

                   ' A successful save closes Form2.
                   Assert.True(marks.IsDisposed)
                   ' Marks come back as Decimal, each the value its box held at save time.
                   Assert.Equal({45D, 74D, 50D, 30D}, {Pupil(1)("mta"), Pupil(1)("gta"), Pupil(1)("hta"), Pupil(1)("eta")})
               End Sub)
    End Sub

    <Fact>
    Public Sub ANewStudentIsSavedInItsClassAndStreamAndATakenNumberIsRefused()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = StartSetUp()
                   main.btnxstudent.PerformClick()
                   Ui.Pump()
                   Dim student As SchoolApp.Form2 = OpenForm2()
                   ' The new-student screen proposes 2, the next number after the reset 0 and
                   ' JOHN's 1.
                   Assert.Equal("2", student.mIDt.Text)
                   student.mname.Text = "MARY"
                   student.ComboB1.SelectedItem = "F2"
                   ' F2 with RadioButton1 makes the stream F2EAST from the first stream's name,
                   ' EAST.
                   student.RadioButton1.Checked = True
                   student.ButtoSAVE.PerformClick()
                   Assert.Equal({"MARY", "F2", "F2EAST"}, {Pupil(2)("FullName"), Pupil(2)("Form"), Pupil(2)("stream")})

                   main.btnxstudent.PerformClick()
                   Ui.Pump()
                   student = OpenForm2()
                   ' Typing a number that is already held over the proposed one is refused on
                   ' save.
                   student.mIDt.Text = "1"
                   student.mname.Text = "PAUL"
                   Using boxes As New Boxes()
                       student.ButtoSAVE.PerformClick()
                       Assert.Contains("admission number in use", boxes.All)
                   End Using
                   ' The refused screen stays open, and neither JOHN's row nor the row count
                   ' changes: the rows are still 0, 1 and 2.
                   Assert.False(student.IsDisposed)
                   Assert.Equal("JOHN", Pupil(1)("FullName"))
                   Assert.Equal(3, SchoolData.schoolData.DataModule.Getpupils().Tables("school").Rows.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub DeletedStudentsLoseTheirPhotosAndPerformanceAndRowZeroStays()
        Ui.Run(Sub()
                   ' Students 1 and 2 each get a photo and a performance record before Start. The
                   ' reset data already holds both for 0.
                   Dim photos As New SchoolApp.Database1DataSet3()
                   Dim photosAdapter As New SchoolApp.Database1DataSet3TableAdapters.sphotTableAdapter()
                   Dim history As New SchoolApp.Database3DataSet2()
                   Dim historyAdapter As New SchoolApp.Database3DataSet2TableAdapters.verperfTableAdapter()
                   For Each adm As String In {"1", "2"}
                       Dim photo As SchoolApp.Database1DataSet3.sphotRow = CType(photos.sphot.NewRow(), SchoolApp.Database1DataSet3.sphotRow)
                       photo.idf = adm
                       photo.spics = IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Red))
                       photos.sphot.Rows.Add(photo)
                       Dim row As DataRow = history.verperf.NewRow()
                       row("ik1") = adm
                       history.verperf.Rows.Add(row)
                   Next
                   photosAdapter.Update(photos.sphot)
                   historyAdapter.Update(history.verperf)

                   Dim main As SchoolApp.frmMain = Ui.Start()
                   For Each name As String In {"JOHN", "MARY", "PAUL"}
                       ' The students are added in order, so JOHN, MARY and PAUL get 1, 2 and 3.
                       SchoolDataTests.AddStudent(SchoolData.schoolData.DataModule, name, "F1", "F1EAST")
                   Next
                   Ui.LogIn(main, "1234")

                   main.DeleteToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   Dim deleting As SchoolApp.Form1 = Ui.Forms.Form1
                   ' Grid row 0 is the reference student 0, whose deletion is refused when saving.
                   Ui.PressDelete(deleting.Dg1, 0)
                   Using boxes As New Boxes()
                       deleting.Button1.PerformClick()
                       Assert.Contains("REFERENCE ROW (0) CANNOT BE DELETED", boxes.All)
                   End Using
                   ' There are still four rows: 0 and the three added students.
                   Assert.Equal(4, SchoolData.schoolData.DataModule.Getpupils().Tables("school").Rows.Count)

                   main.DeleteToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   ' The delete screen is opened again, and the form is taken again from the
                   ' default forms.
                   deleting = Ui.Forms.Form1
                   ' Grid row 2 is MARY, number 2.
                   Ui.PressDelete(deleting.Dg1, 2)
                   deleting.Button1.PerformClick()

                   ' Only student 2 is gone. PAUL keeps 3, so the numbers are not closed up.
                   Assert.Equal({0D, 1D, 3D}, From row As DataRow In SchoolData.schoolData.DataModule.Getpupils().Tables("school").Rows Select CDec(row("ID")))
                   photosAdapter.Fill(photos.sphot)
                   Assert.Equal({"0", "1"}, From photo In photos.sphot Select photo.idf)
                   historyAdapter.Fill(history.verperf)
                   ' Student 2's photo and performance record are removed with the student, while
                   ' those of 0 and 1 stay.
                   Assert.Equal({"0", "1"}, From row In history.verperf Select CStr(row("ik1")))
               End Sub)
    End Sub
End Class
