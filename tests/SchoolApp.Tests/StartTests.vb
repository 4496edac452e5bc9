''' <summary>
''' Checks what frmMain loads at start, and how logging in and out unlocks and locks its controls.
''' Each test runs on fresh databases through Ui.Run. The reset data holds 1234 as the login
''' password and 4321 as the manager code, and the manager code is refused as a login password.
''' Message boxes are collected by a Boxes made before the login click and disposed before its text
''' is read.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsTheStoredSettings()
        Ui.Run(Sub()
                   Dim streams As New SchoolApp.Database2DataSet()
                   Dim adapter As New SchoolApp.Database2DataSetTableAdapters.veriTableAdapter()
                   adapter.Fill(streams.veri)
                   ' The stored first stream is changed before Start, so the check shows that the
                   ' value is read from the database at start.
                   streams.veri(0)("st1") = "EAST"
                   adapter.Update(streams.veri)

                   Dim main As SchoolApp.frmMain = Ui.Start()
                   Assert.True(main.Visible)
                   Assert.True(main.Enabled)
                   Assert.Equal("EAST", main.St1TextBox.Text)
                   Assert.Equal("1234", main.PasswordTextBox.Text)
                   Assert.Equal("4321", main.ManagepTextBox.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheStoredPasswordLogsInNotActivatedAndLogoutLocksAgain()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   Dim boxes As New Boxes()
                   main.LoginToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   Ui.Forms.LoginForm1.Password.Text = "1234"
                   ' The reset password logs in but is reported as NOT ACTIVATED, while the
                   ' protected controls still unlock.
                   Ui.Forms.LoginForm1.OK.PerformClick()
                   Ui.Pump()
                   boxes.Dispose()
                   Assert.Contains("NOT ACTIVATED", boxes.All)
                   Assert.True(main.btexam.Enabled)
                   Assert.True(main.DeleterecordsToolStripMenuItem.Enabled)
                   Assert.False(main.LoginToolStripMenuItem.Enabled)

                   ' Logging out locks the same controls that logging in unlocked.
                   main.LogoutToolStripMenuItem1.PerformClick()
                   Ui.Pump()
                   Assert.False(main.btexam.Enabled)
                   Assert.False(main.DeleterecordsToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AWrongPasswordIsRefused()
        Ui.Run(Sub()
                   Dim main As SchoolApp.frmMain = Ui.Start()
                   Dim boxes As New Boxes()
                   main.LoginToolStripMenuItem.PerformClick()
                   Ui.Pump()
                   Ui.Forms.LoginForm1.Password.Text = "4321"
                   Ui.Forms.LoginForm1.OK.PerformClick()
                   Ui.Pump()
                   boxes.Dispose()
                   Assert.Contains("username or password not found", boxes.All)
                   Assert.False(main.btexam.Enabled)
               End Sub)
    End Sub
End Class
