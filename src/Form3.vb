Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Math

''' <summary>
''' Two-stage dialog for the six class stream names. The manager password has to match before OK is
''' enabled and the name boxes are uncovered. The designer caps each name box at 6 characters and
''' forces upper case, so typing "ab" and "AB" gives the same name.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Runs on every way out: Cancel, a successful OK, and the window's close box. Focus always
    ''' returns to the main screen's TextBox1 with its text selected.
    ''' </summary>
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The handler never sets e.Cancel, so it cannot keep the dialog open; it only adjusts the
        ' main screen before the dialog goes away. A rejected OK does not close the dialog, so
        ' this handler does not run after one.
        frmMain.TextBox1.Focus()
        ' Selecting after focusing means the user's next keystroke on the main screen replaces the
        ' whole content of its TextBox1 instead of being added to it.
        frmMain.TextBox1.SelectAll()
    End Sub

    ''' <summary>
    ''' Load works in a fixed order: it fills the six name boxes from the main screen, then arms the
    ''' password step. Button3 must succeed before Button1 can run, and the AcceptButton set at the
    ''' end of this method is what Button3 later swaps for Button1.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These St fields on the main screen are both the starting values and the source every
        ' rejected attempt restores from. Editing the boxes never touches them.
        TextBox1.Text = frmMain.St1TextBox.Text
        ' Box n is always paired with St n. Button1 restores in the same pairing and publishes
        ' TextBox1 to Lsta, TextBox2 to Lstb and so on, so the order of the six boxes has to stay
        ' aligned in all three places.
        TextBox2.Text = frmMain.St2TextBox.Text
        ' If two St fields already hold the same name, the boxes load with that clash. Every OK
        ' press then rejects and restores the same clash until the user edits one of the two
        ' boxes.
        TextBox3.Text = frmMain.St3TextBox.Text
        TextBox4.Text = frmMain.St4TextBox.Text
        TextBox5.Text = frmMain.St5TextBox.Text
        ' An empty St field loads an empty box, which the empty-name checks in Button1 reject
        ' unless the user fills it in.
        TextBox6.Text = frmMain.St6TextBox.Text
        ' Focus goes to the password box rather than the names, because the names cannot be
        ' applied until OK is enabled.
        TextBox7.SelectAll()
        ' SelectAll comes before Focus so that typing replaces any text already in the password
        ' box rather than extending it.
        TextBox7.Focus()
        ' Enter submits the password while the lock group is showing.
        AcceptButton = Button3
    End Sub

    ''' <summary>
    ''' OK handler, reachable only after Button3 enables it. It ends one of two ways. A rejection
    ''' shows a message, resets the boxes and leaves the dialog open and unlocked. An acceptance
    ''' copies the six names to the main screen's Lsta to Lstf, sets the pending mark, closes and
    ''' shows projt. Example: A,B,C,D,E,F passes every test and is accepted, while A,B,C,D,B,F stops
    ''' at the TextBox2 = TextBox5 test.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Try

            ' Checks run in order and the first match wins. Every failure shows the same message
            ' and restores all six boxes from the main screen's St fields, so one bad name
            ' discards every edit in the dialog. Together, the branches cover each of the 15 pairs
            ' of boxes at least once.
            If TextBox1.Text = TextBox2.Text Then
                ' The message does not say which pair clashed or that a box was empty. After it is
                ' dismissed the dialog stays open, with Button1 still enabled and GroupBox1 still
                ' hidden, so the user can edit again without retyping the password.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                ' The reset reads the St fields, not the Lsta to Lstf labels that a successful OK
                ' fills. Nothing in this class writes St, so a reset goes back to the St values
                ' rather than to names this dialog published earlier.
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = TextBox2.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = TextBox3.Text Then
                ' Trace: with A,B,A,D,E,F the first two tests fail and this one matches, so all
                ' six boxes are reset and none of the later tests are evaluated.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = TextBox4.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = TextBox5.Text Then
                ' When several pairs clash at once, only the earliest test in the chain acts. With
                ' A,B,C,A,A,F the TextBox1 = TextBox4 test matches first, so this TextBox1 =
                ' TextBox5 test is never reached, though box 5 also clashes.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = TextBox6.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = TextBox1.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = TextBox3.Text Then
                ' Tests from here on compare TextBox2 with later boxes. They are reached only when
                ' TextBox1 differs from all five other boxes.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = TextBox4.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = TextBox5.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = TextBox6.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = TextBox2.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = TextBox1.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = TextBox4.Text Then
                ' Reaching the TextBox3 group means boxes 1 and 2 each differ from every other
                ' box. What decides the outcome now is whether box 3 matches box 4, 5 or 6, and
                ' then the pairs among boxes 4 to 6.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = TextBox5.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = TextBox6.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = TextBox2.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = TextBox3.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = TextBox1.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = TextBox5.Text Then
                ' By this point boxes 1 to 3 are known to differ from all others, so only the
                ' pairs 4-5, 4-6 and 5-6 remain undecided, and this is the first of those three
                ' tests.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = TextBox6.Text Then
                ' Example: A,B,C,D,E,D gets past every earlier test, including TextBox4 =
                ' TextBox5, and is rejected here because boxes 4 and 6 are the only equal pair.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = TextBox2.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = TextBox3.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = TextBox4.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = TextBox1.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = TextBox6.Text Then
                ' Example: A,B,C,D,E,E reaches this test and is rejected, since boxes 5 and 6 are
                ' the only equal pair.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = TextBox2.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = TextBox3.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = TextBox4.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = TextBox5.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = TextBox1.Text Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox1.Text = "" Then
                ' The empty-name tests run only after all pairs are distinct, so at most one box
                ' can be empty when they are reached. Two empty boxes equal each other and are
                ' already caught by a pair test with the same message. A box holding only spaces
                ' is not equal to an empty string, so it passes this check.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox2.Text = "" Then
                ' Trace: with box 2 left blank and the rest A,C,D,E,F, every pair test fails
                ' because only one box is empty. TextBox1 is not empty, so this test matches, the
                ' message appears and all six boxes are reset.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox3.Text = "" Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox4.Text = "" Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox5.Text = "" Then
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            ElseIf TextBox6.Text = "" Then
                ' This is the last rejection test. If it fails, every name is distinct and
                ' non-empty, and the Else branch accepts them.
                MsgBox("Each of the six class should be given a unique name even if they are not present now")
                TextBox1.Text = frmMain.St1TextBox.Text
                TextBox2.Text = frmMain.St2TextBox.Text
                TextBox3.Text = frmMain.St3TextBox.Text
                TextBox4.Text = frmMain.St4TextBox.Text
                TextBox5.Text = frmMain.St5TextBox.Text
                TextBox6.Text = frmMain.St6TextBox.Text

            Else
                ' The names are written in box order to the main screen's Lsta to Lstf. The St
                ' fields are not written here, so the restore source used by later rejections
                ' keeps its old values.
                frmMain.Lsta.Text = TextBox1.Text
                frmMain.Lstb.Text = TextBox2.Text
                frmMain.Lstc.Text = TextBox3.Text
                frmMain.Lstd.Text = TextBox4.Text
                frmMain.Lste.Text = TextBox5.Text
                ' The six label writes come before the pending mark and the message, so the main
                ' screen already holds the new names while the message box is open.
                frmMain.Lstf.Text = TextBox6.Text
                ' Only marks a stream rename as pending on the main screen. The new names are not
                ' applied to any class here; the message tells the user to finish that in the
                ' follow-up procedure.
                frmMain.Lclasscha.Text = "classchange"
                ' MsgBox is modal, so Close and projt.Show run only after the user dismisses it.
                ' By then the labels and the mark are already set, and dismissing the message does
                ' not undo them.
                MsgBox("Complete the procedure to effect the changes on all classes")
                ' Close runs Form3_FormClosing before projt.Show, so the main screen's TextBox1 is
                ' already focused when projt appears on top of it.
                Me.Close()
                ' Show does not wait for projt to close, so Button1_Click returns right after this
                ' call.
                projt.Show()

            End If

        Catch ex As Exception

        End Try

    End Sub
   
    ''' <summary>
    ''' Closes without copying the boxes anywhere and without setting the pending-change mark.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Nothing in this class disables Button2, so Cancel stays available in both the locked and
        ' the unlocked stage. Lsta to Lstf keep whatever they held before.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Unlock handler, run by clicking Button3 or by pressing Enter while AcceptButton is still
    ''' Button3. It makes one comparison and, on a match, three state changes that together move the
    ''' dialog into its editing stage.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' This is an exact string comparison with the main screen's manager password field. On a
        ' mismatch nothing changes and no message is shown, so the dialog stays locked. The
        ' designer starts OK disabled, so this is the only place that enables it.
        If TextBox7.Text = frmMain.ManagepTextBox.Text Then
            ' The unlock is one-way: no code in this class sets Button1.Enabled back to False.
            ' After one correct password the dialog stays unlocked through any number of rejected
            ' OK presses.
            Button1.Enabled = True
            ' GroupBox1 sits over the middle name boxes (about 29,69 to 262,185). Hiding it is
            ' what makes the third to fifth boxes reachable after unlocking.
            GroupBox1.Visible = False
            ' Once unlocked, Enter means OK, so pressing Enter after editing runs the checks.
            AcceptButton = Button1
        End If
    End Sub
End Class
