''' <summary>School details, the badge photo, codes, performance, subjects, help and close, on frmMain.</summary>
Public Class SchoolTests

    <Fact>
    Public Sub SchoolDetailsAndTheBadgeAreStoredAndShownAtTheNextStart()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   main.SchoolDetailsToolStripMenuItem.PerformClick()
                   Assert.True(main.BoxnoTextBox.Enabled)
                   main.BoxnoTextBox.Text = "123"
                   main.TelnoTextBox.Text = "0700000000"
                   main.Button5.PerformClick()
                   Assert.False(main.BoxnoTextBox.Enabled)

                   main.AddPhotoToolStripMenuItem.PerformClick()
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
                   Assert.Equal(IO.File.ReadAllBytes(Ui.Picture(Drawing.Color.Red)), badge.wnforma(0).imag)
               End Sub)
        Ui.Run(Sub()
                   Using boxes As New Boxes()
                       Dim main As SchoolApp.frmMain = Ui.Start()
                       Assert.Empty(boxes.Said)
                       Assert.Equal("123", main.BoxnoTextBox.Text)
                       Assert.NotNull(main.ImagPictureBox.Image)
                   End Using
               End Sub, fresh:=False)
    End Sub
End Class
