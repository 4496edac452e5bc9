''' <summary>School details, the badge photo, codes, performance, subjects, help and close, on frmMain.</summary>
Public Class SchoolTests

    <Fact>
    Public Sub SchoolDetailsAndTheBadgeAreStoredAndShownAtTheNextStart()
        ' Each Ui.Run starts from fresh databases unless fresh is False, so the second run below
        ' sees only what this run stored.
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   ' The details menu unlocks the text boxes for editing, and Button5 saves them
                   ' and locks them again.
                   main.SchoolDetailsToolStripMenuItem.PerformClick()
                   Assert.True(main.BoxnoTextBox.Enabled)
                   main.BoxnoTextBox.Text = "123"
                   main.TelnoTextBox.Text = "0700000000"
                   main.Button5.PerformClick()
                   Assert.False(main.BoxnoTextBox.Enabled)

                   main.AddPhotoToolStripMenuItem.PerformClick()
                   ' The Boxes must exist before the click, because the upload opens a modal file
                   ' window. The click does not return until the handler has answered that window
                   ' with the red picture.
                   Using boxes As New Boxes()
                       boxes.Handler = Ui.PickFile(Ui.Picture(Drawing.Color.Red))
                       main.Bphoto.PerformClick()
                       Assert.Contains("Photo Successful uploaded", boxes.All)
                   End Using

                   Dim informa As New SchoolApp.Database1DataSet1()
                   Call New SchoolApp.Database1DataSet1TableAdapters.informaTableAdapter().Fill(informa.informa)
                   Assert.Equal({"123", "0700000000"}, {informa.informa(0).boxno, informa.informa(0).telno})
                   Dim badge As New SchoolApp.Database1DataSet2()
                   Call New SchoolApp.Database1DataSet2TableAdapters.wnformaTableAdapter().Fill(badge.wnforma)
                   ' The badge is stored as the exact bytes of the picture file.
                   Assert.Equal(IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Red)), badge.wnforma(0).imag)
               End Sub)
        ' This runs again on the same databases with new default forms, like a restart of the
        ' program.
        Ui.Run(Sub()
                   Using boxes As New Boxes()
                       Dim main As SchoolApp.frmMain = Ui.Start()
                       ' Boxes is made before Start so that any message box shown while starting
                       ' would be recorded. None is expected.
                       Assert.Empty(boxes.Said)
                       Assert.Equal("123", main.BoxnoTextBox.Text)
                       Assert.NotNull(main.ImagPictureBox.Image)
                   End Using
               End Sub, fresh:=False)
    End Sub

    <Fact>
    Public Sub SubjectsExamsGradesAndMottoAreStoredAndShown()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   ' Pump lets the menu's Form4 open and load before its boxes are filled.
                   Ui.LogIn(main, "1234")
                   main.KswSubjectToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   Dim subjects As SchoolApp.Form4 = Ui.Forms.Form4
                   subjects.MathsTextBox.Text = "MATHEMATICS"
                   subjects.Exa1TextBox.Text = "OPENER"
                   subjects.ATextBox.Text = "EXCELLENT"
                   subjects.TextB1.Text = "FINAL"
                   subjects.Texmotto.Text = "STRIVE"
                   ' Button1 stores the entries. Both the tables and frmMain's controls are
                   ' checked below, and frmMain is not reopened first.
                   subjects.Button1.PerformClick()

                   Dim tsubjects As New SchoolApp.Database3DataSet1()
                   Call New SchoolApp.Database3DataSet1TableAdapters.tsubjectsTableAdapter().Fill(tsubjects.tsubjects)
                   Dim mentsa As New SchoolApp.Database2DataSet1()
                   Call New SchoolApp.Database2DataSet1TableAdapters.mentsaTableAdapter().Fill(mentsa.mentsa)
                   Dim rememb As New SchoolApp.Database3DataSet4()
                   Call New SchoolApp.Database3DataSet4TableAdapters.remembTableAdapter().Fill(rememb.rememb)
                   Dim grovein As New SchoolApp.Database4DataSet2()
                   Call New SchoolApp.Database4DataSet2TableAdapters.groveinTableAdapter().Fill(grovein.grovein)
                   ' The motto comes back right-aligned in 30 characters, so it is compared with
                   ' the padded text.
                   Assert.Equal({"MATHEMATICS", "EXCELLENT", "FINAL", "STRIVE".PadLeft(30)}, {tsubjects.tsubjects(0)("Maths"), mentsa.mentsa(0)("A"), rememb.rememb(0)("cave6"), grovein.grovein(0)("vgd1")})
                   ' The exam names and the subject appear on frmMain straight after saving:
                   ' RadioButton1 shows the first exam, and RadioButton12 shows the one typed in
                   ' TextB1.
                   Assert.Equal({"OPENER", "FINAL", "MATHEMATICS"}, {main.RadioButton1.Text, main.RadioButton12.Text, main.MathsTextBox.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub PerformanceEditsAreSaved()
        Ui.Run(Sub()
                   ' A performance record for student 1 is written before Start. The screen loads
                   ' it next to the record for 0 that the reset data holds, as the delete test's
                   ' final check shows.
                   Dim history As New SchoolApp.Database3DataSet2()
                   Dim adapter As New SchoolApp.Database3DataSet2TableAdapters.verperfTableAdapter()
                   Dim row As DataRow = history.verperf.NewRow()
                   row("ik1") = "1"
                   history.verperf.Rows.Add(row)
                   adapter.Update(history.verperf)

                   Dim main As SchoolApp.frmMain = Ui.Start()
                   Ui.LogIn(main, "1234")
                   main.PerformanceToolStripMenuItem.PerformClick()
                   Assert.True(main.GroupBox5.Visible)
                   ' Two rows means the reset record plus the one added above, with no blank row
                   ' for adding.
                   Assert.Equal(2, main.VerperfDataGridView.RowCount)
                   ' Cell 9 is the grid's tenth column, which the check below reads as ik10.
                   main.VerperfDataGridView.Rows(1).Cells(9).Value = "GOOD WORK"
                   main.Button7.PerformClick()
                   Assert.False(main.GroupBox5.Visible)
                   adapter.Fill(history.verperf)
                   ' The table is refilled from the database and searched by ik1, so the check
                   ' does not rely on row order.
                   Assert.Equal("GOOD WORK", history.verperf.Select("ik1 = '1'")(0)("ik10"))
               End Sub)
    End Sub

    <Fact>
    Public Sub StudentPhotosAreAddedAndReplaced()
        Ui.Run(Sub()
                   ' A red photo for student 2 is stored before Start. The reset data already has
                   ' one for 0, as the final order 0, 1, 2 shows.
                   Dim photos As New SchoolApp.Database1DataSet3()
                   Dim adapter As New SchoolApp.Database1DataSet3TableAdapters.sphotTableAdapter()
                   Dim old As SchoolApp.Database1DataSet3.sphotRow = CType(photos.sphot.NewRow(), SchoolApp.Database1DataSet3.sphotRow)
                   old.idf = "2"
                   old.spics = IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Red))
                   photos.sphot.Rows.Add(old)
                   adapter.Update(photos.sphot)

                   Dim main As SchoolApp.frmMain = Ui.Start()
                   SchoolDataTests.AddStudent(SchoolData.schoolData.DataModule, "JOHN", "F1", "F1EAST")
                   SchoolDataTests.AddStudent(SchoolData.schoolData.DataModule, "MARY", "F1", "F1EAST")
                   ' The students were added to F1EAST, so the first stream's name is set to EAST
                   ' before the photo screen is opened.
                   main.St1TextBox.Text = "EAST"
                   Ui.LogIn(main, "1234")
                   main.sphotosToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   Dim screen As SchoolApp.fphoto = Ui.Forms.fphoto
                   screen.ComboBox1.SelectedItem = "F1"
                   screen.RadioButton1.Checked = True
                   Ui.Pump()
                   ' Cell 4 holds the stored photo's number: blank for student 1, who has no
                   ' photo, and 2 for student 2.
                   Assert.Equal({"", "2"}, From row As DataGridViewRow In screen.Dsphots.Rows Where Not row.IsNewRow Select If(IsDBNull(row.Cells(4).Value), "", CStr(row.Cells(4).Value)))

                   ' A student with no photo shows Button1 to add one. A student who has a photo
                   ' shows Button2 instead, as the next steps check.
                   Ui.ClickRowHeader(screen.Dsphots, 0)
                   Assert.True(screen.Button1.Visible)
                   Using boxes As New Boxes()
                       boxes.Handler = Ui.PickFile(Ui.Picture(Drawing.Color.Blue))
                       screen.Button1.PerformClick()
                   End Using
                   Assert.Equal("DONE,OK?", screen.Label1.Text)

                   Ui.ClickRowHeader(screen.Dsphots, 1)
                   Assert.True(screen.Button2.Visible)
                   ' Message boxes during the replacement are answered OK, and the file window is
                   ' answered with the green picture.
                   Using boxes As New Boxes(DialogResult.OK)
                       boxes.Handler = Ui.PickFile(Ui.Picture(Drawing.Color.Green))
                       screen.Button2.PerformClick()
                   End Using

                   adapter.Fill(photos.sphot)
                   ' Student 1 now has a photo row. Student 2's row keeps its number but holds the
                   ' green bytes instead of the red ones.
                   Assert.Equal({"0", "1", "2"}, From photo In photos.sphot Select photo.idf)
                   Assert.Equal(IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Blue)), photos.sphot(1).spics)
                   Assert.Equal(IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Green)), photos.sphot(2).spics)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheManagerCodeChangesThePasswordAndTheResetCode()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   ' The change-password menu first asks for the manager code in Treset, and
                   ' Btivate checks it.
                   main.ChangeToolStripMenuItem.PerformClick()
                   main.Treset.Text = "0000"
                   ' A wrong code keeps the password group hidden and leaves the menu usable.
                   main.Btivate.PerformClick()
                   Assert.False(main.GroupBox3.Visible)
                   Assert.True(main.ChangeToolStripMenuItem.Enabled)

                   main.ChangeToolStripMenuItem.PerformClick()
                   main.Treset.Text = "4321"
                   ' The stored manager code 4321 opens GroupBox3 with the current password 1234
                   ' filled in. It also disables the reset-code menu while the group is open.
                   main.Btivate.PerformClick()
                   Assert.True(main.GroupBox3.Visible)
                   Assert.False(main.ChangeResetCodeToolStripMenuItem.Enabled)
                   Assert.Equal("1234", main.Tlogpass.Text)
                   main.Tlogpass.Text = "5678"
                   main.Butcance.PerformClick()
                   Assert.False(main.GroupBox3.Visible)

                   main.ChangeToolStripMenuItem.PerformClick()
                   main.Treset.Text = "4321"
                   ' The code opens the group again when asked again. Button1 then stores the
                   ' typed password and reports the change.
                   main.Btivate.PerformClick()
                   main.Tlogpass.Text = "9999"
                   Using boxes As New Boxes()
                       main.Button1.PerformClick()
                       Assert.Contains("Successful, change of password", boxes.All)
                   End Using

                   main.ChangeResetCodeToolStripMenuItem.PerformClick()
                   ' The reset-code menu takes the manager code in Tmanage, but it goes through
                   ' the same Btivate button.
                   main.Tmanage.Text = "4321"
                   main.Btivate.PerformClick()
                   Assert.True(main.GroupBox4.Visible)
                   Assert.False(main.ChangeToolStripMenuItem.Enabled)
                   main.TCNtman.Text = "5555"
                   Using boxes As New Boxes()
                       ' BSave replaces the manager code, so 5555 is the code that opens the group
                       ' next.
                       main.BSave.PerformClick()
                       Assert.Contains("Reset code Change successful", boxes.All)
                   End Using

                   main.ChangeResetCodeToolStripMenuItem.PerformClick()
                   main.Tmanage.Text = "5555"
                   main.Btivate.PerformClick()
                   main.TCNtman.Text = "1111"
                   ' Button3 closes the group without storing 1111, as the final check still finds
                   ' 5555.
                   main.Button3.PerformClick()
                   Assert.False(main.GroupBox4.Visible)

                   main.ChangeToolStripMenuItem.PerformClick()
                   main.BAbort.PerformClick()
                   Assert.False(main.Treset.Visible)
                   Assert.True(main.ChangeResetCodeToolStripMenuItem.Enabled)

                   Dim passw As New SchoolApp.Database2DataSet2()
                   Call New SchoolApp.Database2DataSet2TableAdapters.passwTableAdapter().Fill(passw.passw)
                   Dim resetp As New SchoolApp.Database2DataSet3()
                   Call New SchoolApp.Database2DataSet3TableAdapters.resetpTableAdapter().Fill(resetp.resetp)
                   ' Both values are read from the database, which shows they were stored and not
                   ' only shown.
                   Assert.Equal({"9999", "5555"}, {passw.passw(0)("password"), resetp.resetp(0)("managep")})
               End Sub)
    End Sub

    <Fact>
    Public Sub TheUserManualShowsAndCloseEnds()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   main.UserManualToolStripMenuItem.PerformClick()
                   Assert.True(Ui.Forms.Help.Visible)
                   Assert.Contains("LOGIN", Ui.Forms.Help.TextBox1.Text)
                   Assert.True(Ui.Forms.Help.TextBox1.ReadOnly)
                   ' Close ends the program by disposing frmMain, not just hiding it.
                   main.CloseToolStripMenuItem.PerformClick()
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub
End Class
