' Shows pupils from a "school" table in a grid, filtered by class and stream, and lets the user
' view, add or replace the photo stored for the selected pupil. LoadData binds the grid, the combo
' box filters by class prefix, and the six radio buttons filter by class text plus stream name.
' Clicking a row header puts the pupil's admission number in Midt and searches the main form's
' photo grid for a matching row; if a photo is found it is shown and Button2 (replace) is offered,
' otherwise Button1 (add). Both buttons read the chosen image file into a new sphot row keyed by
' Midt and save it through table adapters. Load disables two main-form menu items, and FormClosing
' refills the main form's sphot table and enables them again.
Imports System.IO
Partial Public Class fphoto

    ''' <summary>
    ''' Data set returned by GetSphotos; all filters apply to the DefaultView of its "school" table,
    ''' so each new filter replaces the previous one rather than narrowing it.
    ''' </summary>
    Dim dsPupils As DataSet
    Friend MainForm As frmMain
    ''' <summary>
    ''' Name of the table in dsPupils that the grid binds to and that every filter handler reads.
    ''' </summary>
    Protected Const PRODUCT_TABLE As String = "school"
    ''' <summary>
    ''' Path of the image last chosen in the file dialog, set and read again within the same button
    ''' handler.
    ''' </summary>
    Dim imgName As String

    ''' <summary>
    ''' Fetches the pupils and binds the grid through DataSource plus DataMember; the grid is
    ''' read-only, so it is used only to pick a pupil, and cell values change only from code.
    ''' </summary>
    Friend Sub LoadData()

        dsPupils = SchoolData.schoolData.DataModule.GetSphotos()

        'DATABIND
        Dsphots.DataSource = dsPupils
        Dsphots.DataMember = PRODUCT_TABLE
        Dsphots.ReadOnly = True
        Dsphots.EditMode = DataGridViewEditMode.EditProgrammatically

    End Sub

    ''' <summary>
    ''' Disables the main form while its photo table reloads, so the user cannot act on it
    ''' mid-refill; a failed refill is ignored and the form is re-enabled either way.
    ''' </summary>
    Private Sub fphoto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        frmMain.Enabled = False

        Try

            ' Reloads sphot from the database so the main form sees photos added or replaced here.
            frmMain.SphotTableAdapter.Fill(frmMain.Database1DataSet3.sphot)

        Catch ex As Exception


        End Try

        frmMain.Enabled = True

        ' Undoes the menu disabling done in fphoto_Load, so only one photo window can be opened
        ' from those menus at a time.
        frmMain.ReportsToolStripMenuItem.Enabled = True
        frmMain.sphotosToolStripMenuItem.Enabled = True

    End Sub

    ''' <summary>
    ''' LoadData must run first, because the grid's columns exist only after binding and the header
    ''' texts below index them by position (at least five columns are assumed).
    ''' </summary>
    Private Sub fphoto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        LoadData()
        ' Each radio button takes its stream name from the matching St text box on the main form;
        ' these names are appended to the class text when filtering.
        RadioButton1.Text = frmMain.St1TextBox.Text
        RadioButton2.Text = frmMain.St2TextBox.Text
        RadioButton3.Text = frmMain.St3TextBox.Text
        RadioButton4.Text = frmMain.St4TextBox.Text
        RadioButton5.Text = frmMain.St5TextBox.Text
        RadioButton6.Text = frmMain.St6TextBox.Text
        frmMain.ReportsToolStripMenuItem.Enabled = False
        frmMain.sphotosToolStripMenuItem.Enabled = False
        Dsphots.Columns(0).HeaderText = "Adm"
        Dsphots.Columns(1).HeaderText = "Name"
        Dsphots.Columns(2).HeaderText = "Class"
        Dsphots.Columns(3).HeaderText = "Stream"
        Dsphots.Columns(4).HeaderText = "Added"
        Label1.Text = ""

    End Sub

    ''' <summary>
    ''' Filters the grid to pupils whose Form value starts with the selected class text. For
    ''' example, choosing "2" gives the filter "Form like '2%'", which keeps any Form beginning with
    ''' 2. A single quote in the text makes the filter expression invalid; the exception is caught
    ''' and the grid keeps its previous source.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim dsSelPupils As DataTable


        Label1.Text = ""

        Texamss.Text = ComboBox1.Text ' Display The Combobox text
        ' The combo box is disabled while filtering and enabled again at the end of the handler.
        ComboBox1.Enabled = False

        Button1.Visible = False
        Button2.Visible = False

        PictureBox1.Visible = False

        Try

            Dsphots.Enabled = True

            dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
            ' Setting RowFilter on the shared DefaultView also discards any stream filter set by a
            ' radio button.
            dsSelPupils.DefaultView.RowFilter = "Form like '" & Texamss.Text & "%'"
            ' Only this handler tells the user about an empty result; the radio handlers stay
            ' silent.
            If dsSelPupils.DefaultView.Count = 0 Then

                MessageBox.Show("The selected entries are missing. Set the correct class streams.", "SearchResults", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' Headers are set again after rebinding because the grid regenerates its columns.
            Dsphots.DataSource = dsSelPupils.DefaultView

            dsSelPupils = Nothing

            Dsphots.Columns(0).HeaderText = "Adm"
            Dsphots.Columns(1).HeaderText = "Name"
            Dsphots.Columns(2).HeaderText = "Class"
            Dsphots.Columns(3).HeaderText = "Stream"
            Dsphots.Columns(4).HeaderText = "Added"

        Catch ex As Exception
        End Try

        ' Unchecking a radio button raises its CheckedChanged, which updates T1examss but skips
        ' filtering because Checked is then False.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        RadioButton4.Checked = False
        RadioButton5.Checked = False
        RadioButton6.Checked = False

        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton5.Enabled = True
        RadioButton6.Enabled = True
        ComboBox1.Enabled = True

        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Filters by stream: T1examss holds the class text from Texamss followed by this button's
    ''' stream name. For example, class "2" and stream "East" give "stream like '2East%'". The
    ''' handler also runs when the button is unchecked, but only the checked case filters.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim dsSelPupils As DataTable

        Label1.Text = ""

        ' Updated on both check and uncheck, so T1examss always reflects the last radio event.
        T1examss.Text = Texamss.Text + RadioButton1.Text ' Display The Combobox text

        If RadioButton1.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                ' Filters the stream column, which is assumed to hold class and stream joined with
                ' no separator.
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                ' Rebinding to the view with the new filter; the headers are reapplied below for
                ' the same reason as in the combo handler.
                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        ' Any previously shown photo is hidden, since the selected row may no longer be visible.
        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Same stream filter as RadioButton1, using RadioButton2's stream name.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Dim dsSelPupils As DataTable

        Label1.Text = ""
        T1examss.Text = Texamss.Text + RadioButton2.Text ' Display The Combobox text

        If RadioButton2.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        PictureBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Same stream filter as RadioButton1, using RadioButton3's stream name.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        Dim dsSelPupils As DataTable
        T1examss.Text = Texamss.Text + RadioButton3.Text ' Display The Combobox text
        Label1.Text = ""


        If RadioButton3.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Same stream filter as RadioButton1, using RadioButton4's stream name.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Dim dsSelPupils As DataTable
        Label1.Text = ""
        T1examss.Text = Texamss.Text + RadioButton4.Text ' Display The Combobox text

        If RadioButton4.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Same stream filter as RadioButton1, using RadioButton5's stream name.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        Dim dsSelPupils As DataTable
        Label1.Text = ""
        T1examss.Text = Texamss.Text + RadioButton5.Text ' Display The Combobox text

        If RadioButton5.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Same stream filter as RadioButton1, using RadioButton6's stream name.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        Dim dsSelPupils As DataTable
        T1examss.Text = Texamss.Text + RadioButton6.Text ' Display The Combobox text
        Label1.Text = ""

        If RadioButton6.Checked Then

            Try

                Dsphots.Enabled = True

                dsSelPupils = dsPupils.Tables(PRODUCT_TABLE)
                dsSelPupils.DefaultView.RowFilter = "stream like '" & T1examss.Text & "%'"
                If dsSelPupils.DefaultView.Count = 0 Then

                End If

                Dsphots.DataSource = dsSelPupils.DefaultView

                dsSelPupils = Nothing

                Dsphots.Columns(0).HeaderText = "Adm"
                Dsphots.Columns(1).HeaderText = "Name"
                Dsphots.Columns(2).HeaderText = "Class"
                Dsphots.Columns(3).HeaderText = "Stream"
                Dsphots.Columns(4).HeaderText = "Added"

            Catch ex As Exception
            End Try


        End If
        PictureBox1.Visible = False

    End Sub

    ''' <summary>
    ''' Adds a photo for the pupil whose admission number is in Midt, set by the row-header click.
    ''' The chosen image is previewed on a new main-form picture box, then its file bytes are stored
    ''' in a new sphot row and saved. Any failure, such as a non-numeric Midt or an unreadable file,
    ''' is caught silently and nothing further runs.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The grid is disabled during the save so the current row cannot change before column 4 is
        ' written below.
        Dsphots.Enabled = False
        PictureBox1.Visible = False

        Try


            'OPEN FILE DIALOG BOX , CHOOSE A PHOTO
            frmMain.SpicsPictureBox = New PictureBox
            OpenFileDialog1 = New OpenFileDialog()
            OpenFileDialog1.Title = "SELECT IMAGE"
            OpenFileDialog1.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"


            If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                imgName = OpenFileDialog1.FileName
                ' Constructing the Bitmap checks that the file loads as an image; on failure,
                ' control jumps to the catch before any row is created.
                Dim curPhoto As New Bitmap(imgName)
                frmMain.SpicsPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
                frmMain.SpicsPictureBox.Image = curPhoto
                OpenFileDialog1 = Nothing

                If Me.imgName <> "" Then   'The user selected a picture

                    Dim myData As FileStream
                    myData = New FileStream(imgName, FileMode.Open, FileAccess.Read)
                    ' The upper bound is Length - 1, so the array holds exactly Length bytes;
                    ' files larger than Int32 allows fail in Convert.ToInt32 and are caught.
                    Dim myPic(myData.Length - 1) As Byte
                    myData.Read(myPic, 0, Convert.ToInt32(myData.Length))
                    myData.Close()

                    '-------------Call data adapters For database access-------------------
                    Dim sphotAdapter As New Database1DataSet3TableAdapters.sphotTableAdapter

                    Dim sphotRow As Database1DataSet3.sphotRow = CType(frmMain.Database1DataSet3.sphot.NewRow, Database1DataSet3.sphotRow)
                    ' CInt then CStr normalises the number, so "007" is stored as "7", matching
                    ' how the lookup loops compare values with CInt.
                    sphotRow.idf = CStr(CInt(Midt.Text))
                    sphotRow.spics = myPic

                    frmMain.Database1DataSet3.sphot.Rows.Add(sphotRow)

                    ' The row is saved through a separate new adapter, then the main form's
                    ' binding source and adapter are flushed, so the main form's grid and data set
                    ' stay in step.
                    sphotAdapter.Update(frmMain.Database1DataSet3.sphot)


                    frmMain.SphotBindingSource.EndEdit()
                    frmMain.SphotTableAdapter.Update(frmMain.Database1DataSet3.sphot)

                    Label1.Text = "DONE,OK?"
                    Button1.Visible = False
                    Button2.Visible = False

                    ' Writes the admission number into the current row's Added column of the bound
                    ' view.
                    Dsphots.CurrentRow.Cells(4).Value = CInt(Midt.Text)

                    frmMain.SpicsPictureBox.Refresh()
                End If
            End If
        Catch ex As Exception
        End Try


        Dsphots.Enabled = True
    End Sub

    ''' <summary>
    ''' Replaces a photo: after confirmation, every main-form sphot row whose first cell equals Midt
    ''' is deleted and saved, then the same pick, read and insert steps as Button1 follow.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'enables us to change an existing photo
        Dsphots.Enabled = False

        If MsgBox("ARE YOU READY TO REPLACE PHOTO ?", MsgBoxStyle.OkCancel, "PHOTO") = MsgBoxResult.Ok Then

            PictureBox1.Visible = False
            Lcol1.Text = ""
            Lcol2.Text = ""

            Dim k As Integer = 0
            ' RowCount is read once, when the loop starts.
            For k = 0 To frmMain.SphotDataGridView.RowCount - 1

                Lcol1.Text = ""
                Lcol2.Text = ""

                Try
                    ' A null or non-numeric first cell throws here, leaving Lcol1 empty; CInt("")
                    ' then throws in the next Try, so that row is skipped.
                    Lcol1.Text = CStr(CInt(frmMain.SphotDataGridView.Rows(k).Cells(0).Value))
                Catch ex As Exception
                End Try

                Try
                    If CInt(Lcol1.Text) = CInt(Midt.Text) Then

                        ' The grid row index is used as the binding source position, and each
                        ' deletion is written to the database at once.
                        frmMain.SphotBindingSource.RemoveAt(k)

                        'YOU MUST SAVE THE DELETION
                        frmMain.SphotBindingSource.EndEdit()
                        frmMain.SphotTableAdapter.Update(frmMain.Database1DataSet3.sphot)

                    End If
                Catch ex As Exception
                End Try

            Next k

            Try

                ' Get new image
                'OPEN FILE DIALOG BOX AND CHOOSE A PHOTO
                frmMain.SpicsPictureBox = New PictureBox
                OpenFileDialog1 = New OpenFileDialog()
                OpenFileDialog1.Title = "SELECT IMAGE"
                OpenFileDialog1.Filter = "Image File (*.jpg;*.bmp;*.gif)|*.jpg;*.bmp;*.gif"


                ' If the dialog is cancelled here, the deletions above are already saved, so the
                ' pupil is left without a photo.
                If Me.OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    imgName = OpenFileDialog1.FileName
                    Dim curPhoto As New Bitmap(imgName)
                    frmMain.SpicsPictureBox.SizeMode = PictureBoxSizeMode.StretchImage
                    frmMain.SpicsPictureBox.Image = curPhoto
                    OpenFileDialog1 = Nothing

                    If Me.imgName <> "" Then   'The user selected a picture

                        Dim myData As FileStream
                        myData = New FileStream(imgName, FileMode.Open, FileAccess.Read)
                        Dim myPic(myData.Length - 1) As Byte
                        myData.Read(myPic, 0, Convert.ToInt32(myData.Length))
                        myData.Close()

                        '-------------Call data adapters For database access-------------------
                        Dim sphotAdapter As New Database1DataSet3TableAdapters.sphotTableAdapter

                        Dim sphotRow As Database1DataSet3.sphotRow = CType(frmMain.Database1DataSet3.sphot.NewRow, Database1DataSet3.sphotRow)

                        ' Same normalised key as in Button1_Click.
                        sphotRow.idf = CStr(CInt(Midt.Text))
                        sphotRow.spics = myPic

                        frmMain.Database1DataSet3.sphot.Rows.Add(sphotRow)

                        sphotAdapter.Update(frmMain.Database1DataSet3.sphot)

                        frmMain.SphotBindingSource.EndEdit()
                        frmMain.SphotTableAdapter.Update(frmMain.Database1DataSet3.sphot)

                        Label1.Text = "DONE,OK?"
                        Button2.Visible = False
                        Button1.Visible = False

                        ' Marks the Added column exactly as Button1_Click does.
                        Dsphots.CurrentRow.Cells(4).Value = CInt(Midt.Text)

                        frmMain.SpicsPictureBox.Refresh()
                    End If
                End If
            Catch ex As Exception
            End Try

        End If
        Dsphots.Enabled = True
    End Sub

    ''' <summary>
    ''' Shows the photo of the clicked pupil. The admission number and name are copied from cells 0
    ''' and 1, and the filter controls are locked while the main form's photo grid is scanned for
    ''' rows whose first cell equals that number. A match with photo data shows the image and offers
    ''' Button2 (replace); otherwise Button1 (add) stays offered.
    ''' </summary>
    Private Sub Dsphots_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles Dsphots.RowHeaderMouseClick
        Dim f As Byte()
        Dim s As MemoryStream
        Dim t As Byte

        ' Stays "NONE" after the scan; only the add and replace handlers set a success text.
        Label1.Text = "NONE"

        Dsphots.Enabled = False

        If Not IsDBNull(Dsphots.CurrentRow.Cells(0).Value) Then
            Midt.Text = CStr(Dsphots.CurrentRow.Cells(0).Value)

        End If

        If Not IsDBNull(Dsphots.CurrentRow.Cells(1).Value) Then
            Label3.Text = CStr(Dsphots.CurrentRow.Cells(1).Value)

        End If

        Button1.Visible = True
        Button2.Visible = False
        ComboBox1.Enabled = False
        RadioButton1.Enabled = False
        RadioButton2.Enabled = False
        RadioButton3.Enabled = False
        RadioButton4.Enabled = False
        RadioButton5.Enabled = False
        RadioButton6.Enabled = False

        PictureBox1.Visible = False

        'DO THE BINDING HERE
        Try

            Lcol1.Text = ""
            Lcol2.Text = ""

            Dim k As Integer = 0
            For k = 0 To frmMain.SphotDataGridView.RowCount - 1

                Lcol1.Text = ""
                Lcol2.Text = ""

                ' Unlike in Button2_Click, this conversion has no inner Try, so one non-numeric
                ' first cell ends the whole scan through the outer catch.
                Lcol1.Text = CStr(CInt(frmMain.SphotDataGridView.Rows(k).Cells(0).Value))

                If (CInt(Lcol1.Text) = CInt(Midt.Text)) Then

                    s = New MemoryStream
                    If Not IsDBNull(frmMain.SphotDataGridView.Rows(k).Cells(1).Value) Then

                        ' Cell 1 is expected to hold the raw image bytes saved by the add and
                        ' replace handlers.
                        f = CType(frmMain.SphotDataGridView.Rows(k).Cells(1).Value, Byte())

                        ' Copies the bytes into the MemoryStream one by one, so the stream holds
                        ' the whole stored image.
                        For Each t In f
                            s.WriteByte(t)
                        Next
                        PictureBox1.Visible = True
                        ' The stream stays open because GDI+ needs it for the lifetime of an image
                        ' loaded from a stream.
                        PictureBox1.Image = Bitmap.FromStream(s)
                        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                        Button2.Visible = True
                        Button1.Visible = False

                    End If
                    ' Records the matched number whether or not the row had photo data.
                    Lcol2.Text = CStr(CInt(Midt.Text))
                End If
            Next k

        Catch ex As Exception
        End Try

        ' Runs even after an exception, so the filter controls are never left disabled.
        Dsphots.Enabled = True
        ComboBox1.Enabled = True
        RadioButton1.Enabled = True
        RadioButton2.Enabled = True
        RadioButton3.Enabled = True
        RadioButton4.Enabled = True
        RadioButton5.Enabled = True
        RadioButton6.Enabled = True

    End Sub

    ''' <summary>
    ''' Close raises FormClosing, which refreshes the main form before the form is disposed.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Me.Close()
        Me.Dispose()

    End Sub

End Class
