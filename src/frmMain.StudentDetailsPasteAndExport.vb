' Lets the user paste a copied table into the student grids and export the shown students to
' Excel. Each option in GroupBox8 first asks the user to confirm the copied columns; on OK it
' shows the paste button and hides the export button. Button13 then reads the clipboard, either
' adding new students to the "school" table behind DataGridView2 or overwriting cells in
' DataGridView1 from the current row down. Button12 saves the pasted students and returns the form
' to the details view. Button10 writes DataGridView1 to a workbook.
Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Data.SqlServerCe
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "PasteTable"
    ''' <summary>
    ''' The new-students option switches to paste mode: DataGridView2 becomes visible and the save
    ''' button stays disabled until a paste has run.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        If RadioButton13.Checked = True Then
            If MsgBox("You should have copied a table already to be able to " & RadioButton13.Text & ". Otherwise cancel and copy data first, you are allowed to copy and paste data up to 60 members of a class, not individuals, and the table should have TWO EMPTY columns after gender column for class and class stream, insert the columns if missing.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button12.Visible = True
                GroupBox8.SendToBack()
                DataGridView2.Visible = True
                Button13.Enabled = True
                Button12.Enabled = False
                Button9.Visible = False
                Button10.Visible = False
            Else
                ' Unchecking from inside the handler raises CheckedChanged again, but with Checked
                ' False, so that second call does nothing.
                RadioButton13.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' The handlers for RadioButton14 to RadioButton20 share one pattern: confirm, then show the
    ''' paste button and hide export. Only the message text differs, giving how many columns the
    ''' copied table may hold.
    ''' </summary>
    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        If RadioButton14.Checked = True Then
            If MsgBox("You should have copied one-seven columns of a table that has both class and stream columns to be able to " & RadioButton14.Text & " so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton14.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        If RadioButton15.Checked = True Then
            If MsgBox("You should have copied one-eight columns of a table that has both class and stream columns to be able to " & RadioButton15.Text & " so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton15.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        If RadioButton16.Checked = True Then
            If MsgBox("You should have copied one-three columns of a table already to be able to " & RadioButton16.Text & " and data that follows after it so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton16.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        If RadioButton17.Checked = True Then
            If MsgBox("You should have copied one-four columns of a table already to be able to " & RadioButton17.Text & " and data that follows after it so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton17.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        If RadioButton18.Checked = True Then
            If MsgBox("You should have copied one-two columns of a table already to be able to " & RadioButton18.Text & " and data that follows after it so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton18.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        If RadioButton19.Checked = True Then
            If MsgBox("You should have copied one column of a table already to be able to " & RadioButton19.Text & "  so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton19.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Works as a one-shot close button: it resets itself to unchecked and clears every paste
    ''' option, so the next selection raises CheckedChanged again.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Me.GroupBox8.Visible = False
            Me.CheckBox2.Checked = False
            Me.CheckBox1.Enabled = True
            Me.RadioButton13.Checked = False
            Me.RadioButton14.Checked = False
            Me.RadioButton15.Checked = False
            Me.RadioButton16.Checked = False
            Me.RadioButton17.Checked = False
            Me.RadioButton18.Checked = False
            Me.RadioButton19.Checked = False
            Me.RadioButton20.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Works as a one-shot open button: it shows the options group and unchecks itself, so it can
    ''' be clicked again.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.GroupBox8.Visible = True
            Me.GroupBox8.BringToFront()
            CheckBox1.Checked = False
        End If
    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        If RadioButton20.Checked = True Then
            If MsgBox("You should have copied one column of a table to be able to " & RadioButton20.Text & " so as not to disorganize information. Otherwise cancel and copy data first, you are allowed to copy and paste data for class members at any row, no overflow allowed.", MsgBoxStyle.OkCancel, "PASTE FEE BALANCE TABLE") = vbOK Then
                Button13.Visible = True
                Button10.Visible = False
                GroupBox8.SendToBack()
            Else
                RadioButton20.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub


    Private Sub Label4_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.MouseHover
        ' The tooltip is set again on each hover, which costs nothing since it replaces the same
        ' text.
        ToolTip1.SetToolTip(Label4, "The program works with short date of the format dd,mm,yy only.")
    End Sub


    ''' <summary>
    ''' Pastes the table text on the clipboard, rows of tab-separated cells as Word or Excel copy
    ''' them. New students (RadioButton13) go into DataGridView2, in its column order, in the class
    ''' and stream chosen. The other options fill DataGridView1 from their column rightwards and
    ''' from the current row down, never past the rows shown; the admission number, class and
    ''' stream columns keep their values.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Trailing CR/LF is trimmed first so the newline that spreadsheets add after the last row
        ' does not become an empty extra line; splitting on both vbCrLf and vbLf handles either
        ' line ending.
        Dim lines() As String = Clipboard.GetText().TrimEnd(ControlChars.Cr, ControlChars.Lf).Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
        Try
            If RadioButton13.Checked = True Then
                ' Runs before any rows are added, so the pasted rows go into whatever the "school"
                ' table holds after this call.
                LoadNewStudentDetails()
                With dsPupils.Tables("school")
                    For Each line As String In lines
                        Dim cells() As String = line.Split(ControlChars.Tab)
                        Dim row As DataRow = .NewRow()
                        ' Cells map to table columns by position. Cells past the last column are
                        ' dropped, and blank cells leave their column unset.
                        For c As Integer = 0 To Math.Min(cells.Length, .Columns.Count) - 1
                            If cells(c).Trim() <> "" Then row(c) = cells(c).Trim()
                        Next
                        ' Class and stream always come from the text boxes and overwrite whatever
                        ' was pasted into those positions. This is why the copied table needs the
                        ' two empty columns after gender.
                        row("Form") = TextBox3.Text
                        row("stream") = TextBox4.Text
                        .Rows.Add(row)
                    Next
                End With
                ' Saving is allowed only after at least one paste attempt. A failure partway
                ' through the loop leaves the rows already added in the table.
                Button12.Enabled = True
            Else
                ' The grid column that each option names: name 1, gender 2, house 5, clubs 6,
                ' parent names 7, KCPE marks 8, fee balance 9.
                Dim options() As RadioButton = {Nothing, RadioButton15, RadioButton14, Nothing, Nothing, RadioButton17, RadioButton16, RadioButton18, RadioButton19, RadioButton20}
                ' The index of the first checked option is the grid column the paste starts at.
                ' Nothing fills the slots for columns 0, 3 and 4, so admission number, class and
                ' stream can never be a start column. For example, RadioButton17 gives first = 5.
                Dim first As Integer = Array.FindIndex(options, Function(o) o IsNot Nothing AndAlso o.Checked)
                ' Without a current cell there is no starting row, so nothing is pasted.
                If first < 0 OrElse DataGridView1.CurrentCell Is Nothing Then Exit Sub
                Dim r As Integer = DataGridView1.CurrentCell.RowIndex
                For Each line As String In lines
                    ' Pasting stops at the last real row instead of adding rows, so surplus copied
                    ' lines are silently ignored.
                    If r >= DataGridView1.Rows.Count OrElse DataGridView1.Rows(r).IsNewRow Then Exit For
                    Dim cells() As String = line.Split(ControlChars.Tab)
                    ' Fee balance takes one column; the others run up to the KCPE marks.
                    For c As Integer = 0 To Math.Min(cells.Length, If(first = 9, 1, 9 - first)) - 1
                        ' Read-only columns are skipped, but the copied cell at that position is
                        ' still used up, so the later cells keep their columns and do not shift
                        ' left.
                        If Not DataGridView1.Columns(first + c).ReadOnly Then DataGridView1.Rows(r).Cells(first + c).Value = cells(c).Trim()
                    Next
                    r = r + 1
                Next
                ' Marks the grid as edited so that other code checking hasChanged knows there are
                ' unsaved changes.
                hasChanged = True
            End If
        Catch ex As Exception
            ' Any failure ends the paste, but cells and rows written before it stay in place.
            MsgBox("The copied table does not fit: " & ex.Message)
        End Try
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Commits a cell still being edited into its data row; otherwise the last typed value
        ' would be left out of the save.
        DataGridView2.EndEdit()
        Try
            SchoolData.schoolData.DataModule.Savepupils(dsPupils)
        Catch ex As Exception
            MsgBox("Data not saved, admission number in use or missing: " & ex.Message)
            ' On failure the form stays in paste mode, so the user can correct the admission
            ' numbers and save again.
            Exit Sub
        End Try
        ' Back to the students' details, which now hold the pasted students.
        RadioButton13.Checked = False
        DataGridView2.Visible = False
        Button12.Visible = False
        Button13.Visible = False
        Button9.Visible = True
        Button10.Visible = True
        ' Reloads DataGridView1 after the save, so the newly pasted students appear in the details
        ' view.
        LoadStudentDetails()
    End Sub

    ''' <summary>
    ''' Writes the rows shown in DataGridView1, under their headers, to an Excel workbook in the
    ''' user's documents, named after the class stream shown.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' The stream text goes straight into the file name, and the file is put in the user's
        ' documents folder.
        Dim file As String = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "STUDENTS " & TextBox4.Text & ".xls")
        Try
            Dim xlApp As New Excel.Application
            Dim xlBook As Excel.Workbook = xlApp.Workbooks.Add()
            Dim xlSheet As Excel.Worksheet = CType(xlBook.Worksheets(1), Excel.Worksheet)
            For c As Integer = 0 To DataGridView1.Columns.Count - 1
                ' Excel cells are 1-based. Headers go in row 1, so grid column c goes to sheet
                ' column c + 1.
                xlSheet.Cells(1, c + 1) = DataGridView1.Columns(c).HeaderText
            Next
            For r As Integer = 0 To DataGridView1.Rows.Count - 1
                ' The new-row placeholder is always last, so skipping it leaves no gap. Grid row 0
                ' lands on sheet row 2, under the headers.
                If Not DataGridView1.Rows(r).IsNewRow Then
                    For c As Integer = 0 To DataGridView1.Columns.Count - 1
                        xlSheet.Cells(r + 2, c + 1) = DataGridView1.Rows(r).Cells(c).Value
                    Next
                End If
            Next
            xlBook.SaveAs(file)
            xlBook.Close()
            ' Quitting ends the Excel instance started for this export once the workbook is saved
            ' and closed.
            xlApp.Quit()
            MsgBox("Exported to " & file)
        Catch ex As Exception
            MsgBox("Not exported: " & ex.Message)
        End Try
    End Sub

#End Region
   
End Class
