Imports System.IO
Imports System.Xml.Linq

''' <summary>Records > Student details (GroupBox6 of frmMain).</summary>
Public Class DetailsTests

    ''' <summary>Logs in with students in F1 EAST (2), F1 WEST, F3 NORTH (streams 1, 2 and 5), and opens the details of F1.</summary>
    Private Shared Function OpenDetails() As SchoolApp.frmMain
        Dim main As SchoolApp.frmMain = Ui.Start()
        Dim data As SchoolData.schoolData = SchoolData.schoolData.DataModule
        ' Students are numbered in the order they are added, 1 to 4, so GetPup(2) later refers to
        ' MARY.
        SchoolDataTests.AddStudent(data, "JOHN", "F1", "F1EAST")
        SchoolDataTests.AddStudent(data, "MARY", "F1", "F1EAST")
        SchoolDataTests.AddStudent(data, "PETER", "F1", "F1WEST")
        SchoolDataTests.AddStudent(data, "ANN", "F3", "F3NORTH")
        ' The stream name boxes are filled before logging in, and the filters build codes from the
        ' form and these names: F1 with EAST gives F1EAST, and F3 with NORTH gives F3NORTH.
        main.St1TextBox.Text = "EAST"
        main.St2TextBox.Text = "WEST"
        main.St5TextBox.Text = "NORTH"
        main.St6TextBox.Text = "SOUTH"
        Ui.LogIn(main, "1234")
        main.StudentDetailsToolStripMenuItem.PerformClick()
        main.ComboBox7.SelectedItem = "F1"
        Ui.Pump()
        Return main
    End Function

    ''' <summary>
    ''' Column 1 holds the name, and the grid's placeholder row for new entries is skipped.
    ''' </summary>
    Private Shared Function Names(ByVal grid As DataGridView) As String()
        Return (From row As DataGridViewRow In grid.Rows Where Not row.IsNewRow Select CStr(row.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub AStreamIsFilteredEditedSavedAndLeft()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = OpenDetails()
                   Assert.True(main.GroupBox6.Visible)
                   ' While the details are open btexam is disabled, and closing them with Button8
                   ' turns it and the delete menu item back on.
                   Assert.False(main.btexam.Enabled)
                   main.RadioButton6.Checked = True
                   Ui.Pump()
                   Assert.Equal({"JOHN", "MARY"}, Names(main.DataGridView1))

                   ' Row 1 is MARY, and after Button9 the value in column 7 is stored as
                   ' ParentName of pupil 2.
                   main.DataGridView1.Rows(1).Cells(7).Value = "JAMES"
                   main.Button9.PerformClick()
                   Assert.Equal("JAMES", SchoolData.schoolData.DataModule.GetPup(2).Tables("school").Rows(0)("ParentName"))

                   main.Button8.PerformClick()
                   Assert.False(main.GroupBox6.Visible)
                   Assert.True(main.btexam.Enabled)
                   Assert.True(main.DeleterecordsToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFifthAndSixthStreamsFilterToo()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = OpenDetails()
                   main.ComboBox7.SelectedItem = "F3"
                   ' RadioButton10 filters F3 to the fifth stream, F3NORTH, where ANN is.
                   ' RadioButton11 picks the sixth stream, F3SOUTH, which has no students, so the
                   ' grid is empty.
                   main.RadioButton10.Checked = True
                   Ui.Pump()
                   Assert.Equal({"ANN"}, Names(main.DataGridView1))
                   main.RadioButton11.Checked = True
                   Ui.Pump()
                   Assert.Empty(Names(main.DataGridView1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ExportWritesTheRowsShownUnderTheirHeaders()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = OpenDetails()
                   main.RadioButton6.Checked = True
                   Ui.Pump()
                   ' The file name is "STUDENTS " followed by the stream code shown. The file is
                   ' deleted first so that the load reads only this run's export.
                   Dim file As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "STUDENTS F1EAST.xls")
                   IO.File.Delete(file)
                   Using boxes As New Boxes()
                       main.Button10.PerformClick()
                   End Using
                   ' The export is SpreadsheetML, so its rows and cells are found under the office
                   ' spreadsheet namespace.
                   Dim ss As XNamespace = "urn:schemas-microsoft-com:office:spreadsheet"
                   Dim rows = XDocument.Load(file).Descendants(ss + "Row").Select(Function(row) row.Elements(ss + "Cell").Select(Function(cell) cell.Value).ToArray()).ToArray()
                   ' There are three rows: the header, then JOHN and MARY. Only the first five
                   ' cells are checked, and JOHN's gender cell is empty.
                   Assert.Equal(3, rows.Length)
                   Assert.Equal({"ADM NO.", "NAME", "GENDER", "CLASS", "STREAM"}, rows(0).Take(5))
                   Assert.Equal({"1", "JOHN", "", "F1", "F1EAST"}, rows(1).Take(5))
                   IO.File.Delete(file)
               End Sub)
    End Sub

    <Fact>
    Public Sub PastedNewStudentsJoinTheStreamShownAndAreSaved()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = OpenDetails()
                   main.RadioButton6.Checked = True
                   Ui.Pump()
                   Using boxes As New Boxes(DialogResult.OK)
                       main.CheckBox1.Checked = True
                       main.RadioButton13.Checked = True
                   End Using
                   ' Each line has adm, name, gender, two blank cells for class and stream, then
                   ' more fields. For BEN, "TANA" is stored as m and "PETER" as ParentName, while
                   ' the form and stream come from the stream being shown, F1 and F1EAST.
                   Clipboard.SetText("7" & vbTab & "ANN" & vbTab & "F" & vbTab & vbTab & vbTab & "NILE" & vbTab & "MUSIC" & vbTab & "PAUL" & vbTab & "350" & vbTab & "1200" & vbCrLf &
                                     "8" & vbTab & "BEN" & vbTab & "M" & vbTab & vbTab & vbTab & "TANA" & vbTab & "CHESS" & vbTab & "PETER" & vbTab & "300" & vbTab & "0" & vbCrLf)
                   main.Button13.PerformClick()
                   ' The pasted rows go into DataGridView2 first and turn on Button12. Clicking
                   ' Button12 saves them and hides that grid.
                   Assert.Equal({"ANN", "BEN"}, Names(main.DataGridView2))
                   Assert.True(main.Button12.Enabled)
                   main.Button12.PerformClick()

                   ' BEN was pasted with adm 8, so his record is read as pupil 8.
                   Dim ben As DataRow = SchoolData.schoolData.DataModule.GetPup(8).Tables("school").Rows(0)
                   Assert.Equal({"BEN", "F1", "F1EAST", "TANA", "PETER"}, {ben("FullName"), ben("Form"), ben("stream"), ben("m"), ben("ParentName")})
                   Assert.False(main.DataGridView2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub APastedColumnFillsFromTheCurrentRowWithNoOverflow()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = OpenDetails()
                   main.RadioButton6.Checked = True
                   Ui.Pump()
                   Using boxes As New Boxes(DialogResult.OK)
                       main.CheckBox1.Checked = True
                       main.RadioButton14.Checked = True
                   End Using
                   ' The paste starts at JOHN's gender cell. Each line goes one row down: JOHN
                   ' gets "M" and MARY gets "F", while the "F9" beside the first value leaves
                   ' JOHN's Form at F1.
                   main.DataGridView1.CurrentCell = main.DataGridView1.Rows(0).Cells(2)
                   Clipboard.SetText("M" & vbTab & "F9" & vbCrLf & "F" & vbCrLf & "M" & vbCrLf)
                   main.Button13.PerformClick()
                   main.Button9.PerformClick()

                   Dim data As SchoolData.schoolData = SchoolData.schoolData.DataModule
                   Assert.Equal({"M", "F1", "F"}, {data.GetPup(1).Tables("school").Rows(0)("l"), data.GetPup(1).Tables("school").Rows(0)("Form"), data.GetPup(2).Tables("school").Rows(0)("l")})
                   ' The third "M" has no third row to go to in F1EAST, so PETER in F1WEST keeps
                   ' an empty gender.
                   Assert.Equal(DBNull.Value, data.GetPup(3).Tables("school").Rows(0)("l"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TermAndYearOpenOnlyForTheLoginPassword()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   main.TermyrToolStripMenuItem.PerformClick()
                   ' The panel makes Button11 the accept button, so pressing Enter submits the
                   ' password.
                   Assert.Same(main.Button11, main.AcceptButton)
                   ' "4321" differs from the "1234" used to log in, so access is refused and
                   ' ComboBox1 stays hidden.
                   main.TextBox6.Text = "4321"
                   Using boxes As New Boxes()
                       main.Button11.PerformClick()
                       Assert.Contains("Wrong login password", boxes.All)
                   End Using
                   Assert.False(main.ComboBox1.Visible)

                   main.TextBox6.Text = "1234"
                   main.Button11.PerformClick()
                   ' Once the right password is given, GroupBox7 is hidden and the year and term
                   ' combo boxes are shown.
                   Assert.False(main.GroupBox7.Visible)
                   Assert.True(main.ComboBox1.Visible)
                   Assert.True(main.ComboBox2.Visible)
               End Sub)
    End Sub
End Class
