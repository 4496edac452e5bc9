Option Strict On
''' <summary>
''' Login dialog: OK compares the typed name to a fixed text and Password to PasswordTextBox, and on
''' a match unlocks frmMain's editing controls. It then checks frmMain.PolkTextBox against a fixed
''' value to either show EmailnoTextBox or warn that the program is not activated. Cancel only
''' re-enables the main login menu item, and every path closes the dialog.
''' </summary>
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click
        ' Check username and password
        Dim loginOk As Boolean = txtnm.Text = "Teacher Reportcard Pro-RTP" And Password.Text = PasswordTextBox.Text
        If loginOk Then
            frmMain.DeleterecordsToolStripMenuItem.Enabled = True
            frmMain.LogoutToolStripMenuItem1.Enabled = True
            ' Login stays disabled while unlocked; Cancel_Click is what sets it back to True.
            frmMain.LoginToolStripMenuItem.Enabled = False
            frmMain.DeleteToolStripMenuItem.Enabled = True
            frmMain.btexam.Enabled = True
            frmMain.AcademicsToolStripMenuItem.Enabled = True
            frmMain.btnxstudent.Enabled = True
            frmMain.KswSubjectToolStripMenuItem.Enabled = True
            frmMain.ClassStreamsToolStripMenuItem.Enabled = True
            frmMain.sphotosToolStripMenuItem.Enabled = True


        MsgBox("Demonstration program for secondary schools, student ages 10 to 19 years")
            ' loginOk is reused here to hold the activation check, not the login result.
            loginOk = (frmMain.PolkTextBox.Text = "sawawewetu")
            If loginOk Then
                frmMain.EmailnoTextBox.Visible = True

            Else
                MessageBox.Show("THIS PROGRAM IS NOT ACTIVATED, YOU CAN ENTER DATA AND SEE HOW THE PROGRAM WORKS, OR CALL TO ACTIVATE. REFER TO USER MANUAL IN HELP ABOVE!!", "TO ACTIVATE CALL 0700000000,0700000001 OR EMAIL:  support@vendor.example ", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

            frmMain.TextBox1.Focus()
            Me.Close()
        Else
            MessageBox.Show("Sorry, username or password not found!!", "Invalid ", MessageBoxButtons.OK, MessageBoxIcon.Question)
            Me.Close()
        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        frmMain.LoginToolStripMenuItem.Enabled = True
        Me.Close()
    End Sub

    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the passw table as the dialog opens, before OK can be clicked.
        Me.PasswTableAdapter.Fill(Me.Database2DataSet2.passw)

    End Sub
End Class
