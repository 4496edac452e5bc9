' Code behind the main form's menus and buttons: it loads pupil lists into grids, fills the table
' adapters at startup behind a splash screen, opens pupil records in Form2, and guards the
' password and code editors behind typed codes. The three Load methods share the dsPupils field,
' and btexam binds to whichever of them ran last. The code-editing flow runs in a fixed order: a
' menu shows Treset or Tmanage, Btivate checks what was typed and opens GroupBox3 or GroupBox4,
' and a save or cancel button closes that box and re-enables the four menu items. Each save copies
' scratch text boxes into the bound ones, calls EndEdit, then Update, then Fill.
Imports System.Drawing.Printing
Imports System.Data.SqlServerCe
Imports System.IO
Imports System.Threading

Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Binds the older DataGrid control, read-only, to the "school" table and shows only two
    ''' columns through a table style.
    ''' </summary>
    Friend Sub LoadData()
        ' Replaces the shared dsPupils. Until another Load method runs, btexam binds to this set.
        dsPupils = SchoolData.schoolData.DataModule.Getpupils()
        dgPupils.DataSource = dsPupils
        dgPupils.DataMember = "school"
        dgPupils.ReadOnly = True
        Dim dtpupil As New DataGridTableStyle
        ' The style is applied only to the table whose name equals its MappingName, so this must
        ' match the DataMember "school".
        dtpupil.MappingName = "school"
        dtpupil.AlternatingBackColor = Color.AliceBlue
        ' One style per column: Mono refuses a second style for "ID" under the name "id".
        Dim adm As New DataGridTextBoxColumn
        adm.MappingName = "ID"
        adm.HeaderText = "Admssion Number"
        adm.Width = 100
        dtpupil.GridColumnStyles.Add(adm)
        Dim FullName As New DataGridTextBoxColumn
        FullName.MappingName = "FullName"
        FullName.HeaderText = "FullName"
        FullName.Width = 100
        dtpupil.GridColumnStyles.Add(FullName)
        ' Clearing before Add lets this run again on every login without stacking a second style
        ' for the same table.
        dgPupils.TableStyles.Clear()
        dgPupils.TableStyles.Add(dtpupil)
    End Sub
    ''' <summary>
    ''' Same source field as LoadData, but bound to an editable DataGridView. EditOnKeystroke starts
    ''' editing a cell as soon as the user types into it.
    ''' </summary>
    Friend Sub LoadStudentDetails()
        dsPupils = SchoolData.schoolData.DataModule.GetStudentDetails()
        DataGridView1.DataSource = dsPupils
        DataGridView1.DataMember = "school"
        DataGridView1.ReadOnly = False
        DataGridView1.EditMode = DataGridViewEditMode.EditOnKeystroke
    End Sub
    ''' <summary>
    ''' Editable grid for newly added pupils. It also overwrites the shared dsPupils.
    ''' </summary>
    Friend Sub LoadNewStudentDetails()
        dsPupils = SchoolData.schoolData.DataModule.GetNewStudentDetails()
        DataGridView2.DataSource = dsPupils
        DataGridView2.DataMember = "school"
        DataGridView2.ReadOnly = False
        DataGridView2.EditMode = DataGridViewEditMode.EditOnKeystroke
    End Sub

    ''' <summary>
    ''' MyBase.OnLoad raises the Load event, so frmMain_Load runs to the end before DataModule is
    ''' created below. The Load handler uses only table adapters.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Dim apppath As String
        apppath = System.Windows.Forms.Application.ExecutablePath
        apppath = IO.Path.GetDirectoryName(apppath)
        ' Running from a bin folder points the data path one level up, e.g. "C:\app\bin" loses its
        ' last four characters "\bin" and becomes "C:\app". The test is case-sensitive and only
        ' matches a backslash.
        If apppath.EndsWith("\bin") Then
            apppath = apppath.Substring(0, Len(apppath) - 4)
        End If
        ' The shared DataModule is rooted at the folder computed above. The Get methods called by
        ' LoadData, btexam and btnxstudent all go through it.
        SchoolData.schoolData.DataModule = New SchoolData.schoolData(apppath)
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This one table fills before the splash appears. The rest fill while it is on screen.
        Me.RemembTableAdapter.Fill(Me.Database3DataSet4.rememb)
        Dim splashform As New SplashScreen1
        splashform.Show()
        ' Forces the splash to paint now, because the fills and Sleep below keep the message loop
        ' from running. Mono's Update does not paint a window only just shown, so one DoEvents follows.
        splashform.Update()
        Application.DoEvents()
        ' The form stays disabled through the fills and the sleep, and is re-enabled only after
        ' the splash closes.
        Me.Enabled = False
        Me.SphotTableAdapter.Fill(Me.Database1DataSet3.sphot)
        Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
        Me.TsubjectsTableAdapter.Fill(Me.Database3DataSet1.tsubjects)
        Me.VeriTableAdapter.Fill(Me.Database2DataSet.veri)
        Me.InformaTableAdapter.Fill(Me.Database1DataSet1.informa)
        Me.ReembTableAdapter.Fill(Me.Database1DataSet.reemb)
        Me.PostedTableAdapter.Fill(Me.Database1DataSet5.posted)
        Me.PasswTableAdapter.Fill(Me.Database2DataSet2.passw)
        Me.ResetpTableAdapter.Fill(Me.Database2DataSet3.resetp)
        Me.TexaminTableAdapter.Fill(Me.Database3DataSet3.texamin)

        ' These labels keep the current term and year. The ComboBox2 and ComboBox1 handlers
        ' compare new choices against them.
        Labeterm.Text = RiverTextBox.Text
        Labyer.Text = CloveTextBox.Text
        ' Blocks the UI thread for 7 seconds with no message loop. The splash is painted by Update
        ' and DoEvents beforehand, and the form stays disabled until Enabled is set back.
        Thread.Sleep(7000)
        splashform.Close()
        Me.Enabled = True
        ' The wnforma fill is the only one guarded here. If it fails, loading carries on after the
        ' message. Bphoto later writes the "imag" column of this table.
        Try
            Me.WnformaTableAdapter.Fill(Me.Database1DataSet2.wnforma)
        Catch ex As Exception
            MessageBox.Show("PHOTO IS MISSING, UPLOAD SCHOOL BADGE PHOTO TO BE ABLE TO PRINT REPORTS, REFER TO USER MANUAL, ENTER THE PASSWORD GIVEN TO UPLOAD PHOTO AND TO ENTER SCHOOL DETAILS.", "SCHOOL PHOTO", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Set on every load. Btivate's master-code branch copies this value into Treemb, and
        ' Button4 writes Treemb back here before saving reemb.
        PolkTextBox.Text = "RESET_CODE_PLACEHOLDER"
        StatesnameTextBox.Text = "DEMONSTRATION FOR SECONDARY SCHOOL"

        ' The exam radio buttons take their captions from the exam name boxes filled above.
        RadioButton1.Text = Exa1TextBox.Text
        RadioButton2.Text = Exa2TextBox.Text
        RadioButton3.Text = Exa3TextBox.Text
        RadioButton4.Text = Exa4TextBox.Text
        RadioButton12.Text = Cave6TextBox.Text
    End Sub

    ''' <summary>
    ''' Loads the read-only pupil grid and the grovein table before the login form opens, so both
    ''' are ready when login completes.
    ''' </summary>
    Private Sub LoginToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoginToolStripMenuItem.Click
        LoadData()
        Me.GroveinTableAdapter.Fill(Me.Database4DataSet2.grovein)

        LoginForm1.Show()
    End Sub

    ''' <summary>
    ''' Disables record and exam actions and hides the code-entry controls. ChangeToolStripMenuItem
    ''' is disabled and then enabled again further down, so it ends up enabled.
    ''' </summary>
    Private Sub LogoutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoutToolStripMenuItem1.Click
        LoginForm1.Show()
        LogoutToolStripMenuItem1.Enabled = False
        DeleterecordsToolStripMenuItem.Enabled = False
        btnxstudent.Enabled = False
        ChangeToolStripMenuItem.Enabled = False

        Label1.Visible = False
        Treset.Visible = False
        BAbort.Visible = False
        PasswordTextBox.Visible = False
        Treset.Text = ""
        DeleteToolStripMenuItem.Enabled = False
        btexam.Enabled = False
        Treemb.Visible = False
        Btivate.Visible = False
        AcademicsToolStripMenuItem.Enabled = False
        Tmanage.Visible = False
        'change password visiblity
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        Button6.Visible = False

        'Exam Setup
        KswSubjectToolStripMenuItem.Enabled = False
        ClassStreamsToolStripMenuItem.Enabled = False

        'School Details
        sphotosToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' projt is closed in its own Try, so an error there does not stop the main form from closing.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Try
            projt.Close()
            projt.Dispose()
        Catch ex As Exception

        End Try

        Try
            Me.Close()
            Me.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UserManualToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManualToolStripMenuItem.Click
        Help.Show()
    End Sub

    ''' <summary>
    ''' Opens the pupil whose number is typed in TextBox1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btexam.Click

        ' The joined text is empty only when all six class name boxes are empty. With St1 "Form1"
        ' and the rest empty, it is "Form1" and the check passes.
        TextBox2.Text = St1TextBox.Text + St2TextBox.Text + St3TextBox.Text + St4TextBox.Text + St5TextBox.Text + St6TextBox.Text
        If TextBox2.Text = "" Then
            MessageBox.Show("ENTER CLASS NAMES FIRST ", "CLASS", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If RiverTextBox.Text = "" Then
            MsgBox("You have not set term of the year")
            Exit Sub
        End If
        If CloveTextBox.Text = "" Then
            MsgBox("You have not set the year")
            Exit Sub
        End If

        ' A non-numeric or empty TextBox1 makes CInt throw, and so does any failure in GetPup. The
        ' Catch reports both as "STUDENT NOT FOUND".
        Try
            ' BindingContext below needs dsPupils, which is set by LoadData, LoadStudentDetails or
            ' LoadNewStudentDetails. Whichever ran last decides the data bound here.
            If IsNothing(dsPupils) Then Exit Sub
            Dim cm As CurrencyManager = Me.BindingContext(dsPupils, "school")
            ' Current throws when the bound list has no rows. The Catch reports that as not found
            ' too.
            Dim pRowView As DataRowView = cm.Current
            Dim number_match As Integer = CInt(TextBox1.Text)
            Dim dsPupils1 As DataSet = SchoolData.schoolData.DataModule.GetPup(number_match)
            Dim PupilFrm As New Form2
            ' Form2 gets a reference back to this form before its data is loaded.
            PupilFrm.MainForm = Me
            PupilFrm.LoadData(dsPupils1)
            PupilFrm.Show()
        Catch
            MsgBox("STUDENT NOT FOUND")
        End Try
    End Sub

    ''' <summary>
    ''' Cancels either code-entry box. It clears and hides both Treset and Tmanage and re-enables
    ''' the four menu items they disabled.
    ''' </summary>
    Private Sub BAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BAbort.Click
        ChangeToolStripMenuItem.Enabled = True
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        Treset.Text = ""
        Tmanage.Text = ""
        Label1.Visible = False
        Treset.Visible = False
        Tmanage.Visible = False
        BAbort.Visible = False
        Btivate.Visible = False
        Button6.Visible = False

    End Sub

    ''' <summary>
    ''' Saves the manage code alone (GroupBox4 in the layout from the Tmanage path). TCNtman is
    ''' copied into the bound ManagepTextBox first so that EndEdit pushes it into the resetp row.
    ''' </summary>
    Private Sub BSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSave.Click
        ManagepTextBox.Text = TCNtman.Text
        Try
            ResetpBindingSource.EndEdit()
            Me.ResetpTableAdapter.Update(Me.Database2DataSet3.resetp)
            ' Refilling after Update reloads the saved values into the bound controls.
            Me.ResetpTableAdapter.Fill(Me.Database2DataSet3.resetp)
            MsgBox("Reset code Change successful")

        Catch ex As Exception
            ' Any exception from EndEdit, Update or Fill ends up here. The menus below are
            ' restored either way.
            MsgBox("Unallowable characters")
        End Try
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        GroupBox4.Visible = False
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Starts the new-year path only when the chosen year is later than the current one in Labyer.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox2.Text = St1TextBox.Text + St2TextBox.Text + St3TextBox.Text + St4TextBox.Text + St5TextBox.Text + St6TextBox.Text
        ' An empty Labyer becomes "0" so the CInt comparisons below have a number to work with.
        If Labyer.Text = "" Then
            Labyer.Text = "0"
        End If
        If TextBox2.Text = "" Then
            MessageBox.Show("ENTER CLASS NAMES FIRST ", "YEAR CHANGE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' With Labyer 10: choosing 10 hits this branch, 9 hits the next, and 11 asks for
        ' confirmation.
        If CInt(Labyer.Text) = CInt(ComboBox1.Text) Then
            MessageBox.Show("YOU CAN NOT CHANGE TO SAME YEAR OK? ", "YEAR CHANGE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ComboBox1.Text = ""
        ElseIf CInt(Labyer.Text) > CInt(ComboBox1.Text) Then
            MessageBox.Show("YOU CAN NOT MOVE BACKWARDS IN YEARS OK? ", "YEAR CHANGE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ComboBox1.Text = ""
        ElseIf MsgBox("YOU MUST PROMOTE STUDENTS TO NEXT CLASS NOW,FAILURE MAY LEAD TO WRONG CLASSES ENTRY AND NO DATA WILL BE SAVED OK? proceed?", MsgBoxStyle.OkCancel, "PROMOTE TO NEXT CLASS") = MsgBoxResult.Ok Then

            ' The year path sets Lchyear and the term path sets Lnewte. That label is the only
            ' thing that differs between the two before projt opens.
            Lchyear.Text = "changeyear"
            projt.Show()

        End If
    End Sub

    ''' <summary>
    ''' Terms are compared as plain text, so this blocks only an identical term. There is no
    ''' ordering check like the year handler's.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        TextBox2.Text = St1TextBox.Text + St2TextBox.Text + St3TextBox.Text + St4TextBox.Text + St5TextBox.Text + St6TextBox.Text
        If TextBox2.Text = "" Then
            MessageBox.Show("ENTER CLASS NAMES FIRST ", "TERM CHANGE", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If Labeterm.Text = ComboBox2.Text Then
            MessageBox.Show("YOU CAN NOT CHANGE TO SAME TERM OK? ", "TERM CHANGE", MessageBoxButtons.OK, MessageBoxIcon.Question)
            ComboBox2.Text = ""
        ElseIf MsgBox("Your are moving from " + Labeterm.Text + " to " & ComboBox2.Text & " in " & Labyer.Text + " Make sure previous exams marks are stored.  proceed?", MsgBoxStyle.OkCancel, "NEW TERM OF THE YEAR") = MsgBoxResult.Ok Then

            Lnewte.Text = "NewTerm"
            projt.Show()

        End If
    End Sub

    ''' <summary>
    ''' Opens Form2 on a new, empty pupil from GetNewPupil. It needs the term and year, but not the
    ''' class names that btexam checks.
    ''' </summary>
    Private Sub btnxstudent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnxstudent.Click
        If RiverTextBox.Text = "" Then
            MsgBox("You have not set term of the year")
            Exit Sub
        End If
        If CloveTextBox.Text = "" Then
            MsgBox("You have not set the year")
            Exit Sub
        End If
        Try
            Dim dsPupils1 As DataSet = SchoolData.schoolData.DataModule.GetNewPupil()

            Dim PupilFrm As New Form2
            PupilFrm.MainForm = Me
            PupilFrm.LoadData(dsPupils1)
            PupilFrm.Show()

        Catch ex As Exception
            MsgBox("STUDENT NOT FOUND")
        End Try
    End Sub

    ''' <summary>
    ''' Shows the Treset entry box, the same as ChangeToolStripMenuItem. Btivate decides what the
    ''' typed code opens. The four menu items stay disabled until a save or cancel handler
    ''' re-enables them.
    ''' </summary>
    Private Sub PRODUCTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRODUCTToolStripMenuItem.Click
        'change password
        Treset.Visible = True
        Treset.Focus()
        Btivate.Visible = True
        BAbort.Visible = True
        Label1.Visible = False


        ChangeToolStripMenuItem.Enabled = False
        PRODUCTToolStripMenuItem.Enabled = False
        ChangeResetCodeToolStripMenuItem.Enabled = False
        SchoolDetailsToolStripMenuItem.Enabled = False

    End Sub

    Private Sub Btivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btivate.Click
        ' Three outcomes. The master code opens the box that edits both codes (Button4, with BSave
        ' hidden). The manage code opens the password box. Anything else typed in Treset aborts
        ' and restores the menus.
        If Treset.Text = "MASTER_CODE_PLACEHOLDER" Then
            'give change memory code form.

            GroupBox4.Visible = True
            Treset.Text = ""
            Treemb.Text = PolkTextBox.Text
            TCNtman.Text = ManagepTextBox.Text
            Label1.Visible = False
            Treset.Visible = False
            BAbort.Visible = False
            Btivate.Visible = False
            Label5.Visible = False
            Treemb.Visible = True
            Button4.Visible = True
            BSave.Visible = False
        ElseIf Treset.Text = ManagepTextBox.Text Then
            'give change password form
            GroupBox3.Visible = True
            Treset.Text = ""
            Label1.Visible = False
            Treset.Visible = False
            BAbort.Visible = False
            Btivate.Visible = False
            ' Prefills the password editor with the stored login and delete passwords.
            Tlogpass.Text = PasswordTextBox.Text
            Todelet.Text = PdeleteTextBox.Text
            Button6.Visible = True
        ElseIf Treset.Visible Then
            'abort
            Treset.Text = ""
            Treset.Visible = False
            Btivate.Visible = False
            BAbort.Visible = False
            ChangeToolStripMenuItem.Enabled = True
            PRODUCTToolStripMenuItem.Enabled = True
            ChangeResetCodeToolStripMenuItem.Enabled = True
            SchoolDetailsToolStripMenuItem.Enabled = True
            Label1.Visible = False

        End If
        ' When Tmanage is shown and does not match, the second branch clears Tmanage and re-enables
        ' the four menu items.
        If Tmanage.Text = ManagepTextBox.Text Then
            ' give change reset code form
            GroupBox4.Visible = True
            Tmanage.Text = ""
            Treemb.Visible = False
            Label5.Visible = True
            Label1.Visible = False
            Tmanage.Visible = False
            BAbort.Visible = False
            Btivate.Visible = False
            Button4.Visible = False
            ' This layout hides Treemb and Button4, so only BSave can save and only the manage
            ' code is written.
            TCNtman.Text = ManagepTextBox.Text
        ElseIf Tmanage.Visible Then
            'abort
            Tmanage.Text = ""

            Tmanage.Visible = False
            Btivate.Visible = False
            BAbort.Visible = False
            ChangeToolStripMenuItem.Enabled = True
            PRODUCTToolStripMenuItem.Enabled = True
            ChangeResetCodeToolStripMenuItem.Enabled = True
            SchoolDetailsToolStripMenuItem.Enabled = True
            Label1.Visible = False

        End If
    End Sub

    ''' <summary>
    ''' Saves the login and delete passwords from GroupBox3. Both bound boxes are written before
    ''' either EndEdit.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PasswordTextBox.Text = Tlogpass.Text
        PdeleteTextBox.Text = Todelet.Text
        Try
            ResetpBindingSource.EndEdit()
            ' resetp is updated first, then passw, and both are refilled only after both updates
            ' succeed.
            Me.ResetpTableAdapter.Update(Me.Database2DataSet3.resetp)

            PasswBindingSource.EndEdit()
            Me.PasswTableAdapter.Update(Me.Database2DataSet2.passw)
            Me.PasswTableAdapter.Fill(Me.Database2DataSet2.passw)
            Me.ResetpTableAdapter.Fill(Me.Database2DataSet3.resetp)
            MsgBox("Successful, change of password")

        Catch ex As Exception
            MsgBox("Unallowable characters")
        End Try
        ' The scratch boxes are cleared even if the save failed, so the typed values are lost and
        ' the box must be reopened.
        Tlogpass.Text = ""
        Todelet.Text = ""
        ChangeToolStripMenuItem.Enabled = True
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        GroupBox3.Visible = False
        Button6.Visible = False
    End Sub

    ''' <summary>
    ''' Loads an image file into the current wnforma row's "imag" column and saves it.
    ''' </summary>
    Private Sub Bphoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bphoto.Click
        Try
            OpenFileDialog1.Title = "SELECT IMAGE"
            OpenFileDialog1.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"
            If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                ' imgName is a field, so if the dialog is cancelled it keeps the previous file and
                ' the code below reads and saves that file again.
                imgName = OpenFileDialog1.FileName
                Dim img As New Bitmap(imgName)
                ImagPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
                ImagPictureBox.Image = img
            End If

            If imgName <> "" Then
                Dim strm As New System.IO.FileStream(imgName, _
                      System.IO.FileMode.Open, System.IO.FileAccess.Read)
                ' VB array bounds are inclusive. A 2048-byte file gives an upper bound of 2047,
                ' which is exactly 2048 elements.
                Dim imgdata(CInt(strm.Length - 1)) As Byte
                'Prerequisites: System.IO
                strm.Read(imgdata, 0, Convert.ToInt32(strm.Length))
                strm.Close()

                'uspdateimage
                CType(WnformaBindingSource.Current, DataRowView)("imag") = imgdata
                WnformaBindingSource.EndEdit()

                Me.WnformaTableAdapter.Update(Me.Database1DataSet2.wnforma)
                MsgBox("Photo Successful uploaded")


            End If
            ' Refills on every run, including when no file was chosen.
            Me.WnformaTableAdapter.Fill(Me.Database1DataSet2.wnforma)

        Catch ex As System.ArgumentException
            imgName = " "
            MessageBox.Show(ex.Message.ToString)
        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString)
        End Try
        ' Ends photo mode whatever happened and restores the menus disabled by
        ' AddPhotoToolStripMenuItem.
        Bphoto.Visible = False
        Button2.Visible = False
        AddPhotoToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True

    End Sub

    Private Sub ClassStreamsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClassStreamsToolStripMenuItem.Click
        Form3.Show()
    End Sub

    Private Sub KswSubjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KswSubjectToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub ChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeToolStripMenuItem.Click
        Treset.Visible = True
        Treset.Focus()
        Btivate.Visible = True
        BAbort.Visible = True
        Label1.Visible = False

        ChangeToolStripMenuItem.Enabled = False
        PRODUCTToolStripMenuItem.Enabled = False
        ChangeResetCodeToolStripMenuItem.Enabled = False
        SchoolDetailsToolStripMenuItem.Enabled = False
    End Sub
    ''' <summary>
    ''' Refreshes the clock label on each timer tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label4.Text = My.Computer.Clock.LocalTime.ToLongTimeString()
    End Sub

    ''' <summary>
    ''' Closes the password editor without saving. The cleanup is the same as Button1's after its
    ''' save.
    ''' </summary>
    Private Sub Butcance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butcance.Click
        Tlogpass.Text = ""
        Todelet.Text = ""
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        GroupBox3.Visible = False
        Button6.Visible = False
    End Sub

    ''' <summary>
    ''' Closes both photo mode and school-details mode, which share this button. It locks the detail
    ''' boxes again and sends GroupBox2 back. No adapter is called here.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Bphoto.Visible = False
        Button2.Visible = False
        Button5.Visible = False
        StatesnameTextBox.Enabled = False
        BoxnoTextBox.Enabled = False
        RegioTextBox.Enabled = False
        TelnoTextBox.Enabled = False
        EmailnoTextBox.Enabled = False
        AddPhotoToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        GroupBox2.SendToBack()
    End Sub

    ''' <summary>
    ''' Cancels GroupBox4 without saving and puts it back in its manage-code layout. Later
    ''' assignments win, so Treemb ends visible, Label5 hidden and BSave visible.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TCNtman.Text = ""
        Treemb.Text = ""

        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True

        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        Label5.Visible = True
        Treemb.Visible = False
        Button4.Visible = False
        BSave.Visible = True
        Treemb.Visible = True
        Label5.Visible = False

        GroupBox4.Visible = False


    End Sub

    ''' <summary>
    ''' Opens projt without setting Lchyear or Lnewte.
    ''' </summary>
    Private Sub ReportsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsToolStripMenuItem.Click
        projt.Show()
    End Sub

    ''' <summary>
    ''' Shows the upload and close buttons. Bphoto or Button2 re-enables these menus.
    ''' </summary>
    Private Sub AddPhotoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddPhotoToolStripMenuItem.Click
        Bphoto.Visible = True
        Button2.Visible = True
        AddPhotoToolStripMenuItem.Enabled = False

        SchoolDetailsToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Asks for the login password before the year and term choosers are shown. Setting
    ''' AcceptButton lets Enter trigger Button11.
    ''' </summary>
    Private Sub TermyrToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TermyrToolStripMenuItem.Click
        GroupBox7.Visible = True
        GroupBox7.BringToFront()
        TextBox6.Text = ""
        Me.AcceptButton = Button11


    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The year and term choosers open only for the login password.
        If TextBox6.Text = PasswordTextBox.Text Then
            GroupBox7.Visible = False
            ComboBox1.Visible = True
            ComboBox2.Visible = True
        Else
            MsgBox("Wrong login password")
        End If
        ' The entry is cleared on success and on failure, so a wrong try has to be retyped.
        TextBox6.Text = ""
    End Sub

    ''' <summary>
    ''' Takes the Tmanage path. Btivate's second If block checks it against the manage code.
    ''' </summary>
    Private Sub ChangeResetCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeResetCodeToolStripMenuItem.Click
        Tmanage.Visible = True
        Tmanage.Focus()
        Btivate.Visible = True
        BAbort.Visible = True
        Label1.Visible = False

        ChangeToolStripMenuItem.Enabled = False
        PRODUCTToolStripMenuItem.Enabled = False
        ChangeResetCodeToolStripMenuItem.Enabled = False
        SchoolDetailsToolStripMenuItem.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves both codes from the master-code layout. Each scratch value is copied into its bound
    ''' box before the matching EndEdit.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ManagepTextBox.Text = TCNtman.Text
        PolkTextBox.Text = Treemb.Text

        Try
            ReembBindingSource.EndEdit()
            ' reemb is updated before resetp. Both tables are refilled only if both updates
            ' succeed.
            Me.ReembTableAdapter.Update(Me.Database1DataSet.reemb)
            ResetpBindingSource.EndEdit()
            Me.ResetpTableAdapter.Update(Me.Database2DataSet3.resetp)
            Me.ReembTableAdapter.Fill(Me.Database1DataSet.reemb)
            Me.ResetpTableAdapter.Fill(Me.Database2DataSet3.resetp)
            MsgBox("Successful change of codes")

        Catch ex As Exception
            MsgBox("Unallowable characters")
        End Try

        PRODUCTToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True

        ChangeResetCodeToolStripMenuItem.Enabled = True
        SchoolDetailsToolStripMenuItem.Enabled = True
        ' Returns GroupBox4 to the layout that BSave uses, as Button3 does.
        Label5.Visible = True
        Treemb.Visible = False
        Button4.Visible = False
        BSave.Visible = True
        GroupBox4.Visible = False

    End Sub

    ''' <summary>
    ''' Unlocks the editable school detail boxes. The school name box stays disabled because
    ''' frmMain_Load sets its text.
    ''' </summary>
    Private Sub SchoolDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchoolDetailsToolStripMenuItem.Click
        'add eher address etc

        StatesnameTextBox.Enabled = False
        BoxnoTextBox.Enabled = True
        RegioTextBox.Enabled = True
        TelnoTextBox.Enabled = True
        EmailnoTextBox.Enabled = True
        Button2.Visible = True
        ' Button2 hides Button5 again and locks these boxes.
        Button5.Visible = True

        AddPhotoToolStripMenuItem.Enabled = False
        SchoolDetailsToolStripMenuItem.Enabled = False
        ChangeToolStripMenuItem.Enabled = False
        PRODUCTToolStripMenuItem.Enabled = False
        ChangeResetCodeToolStripMenuItem.Enabled = False

        ' Button2 sends GroupBox2 back.
        GroupBox2.BringToFront()

    End Sub


End Class
