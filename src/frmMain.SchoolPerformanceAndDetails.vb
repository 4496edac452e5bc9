' Backs several editing panels on the main form: the school information record in informa, the
' performance table verperf, and a student details panel over the "school" table of dsPupils. The
' student panel filters pupils in two steps: ComboBox7 puts a class into TextBox3, then a stream
' radio button joins TextBox3 with its own caption into TextBox4 and filters on that. The shared
' hasChanged flag goes up when a DataGridView1 cell starts a text edit and goes down after a
' successful save or after the user agrees to drop changes. Each filter change and closing the
' panel ask for confirmation while the flag is up.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ends an edit of the school information: locks the five detail boxes, saves the informa row,
    ''' reloads it, hides the edit buttons and enables the menu items.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        StatesnameTextBox.Enabled = False
        BoxnoTextBox.Enabled = False
        RegioTextBox.Enabled = False
        TelnoTextBox.Enabled = False
        EmailnoTextBox.Enabled = False
        ' EndEdit moves any pending edit from the bound text boxes into the informa row; without
        ' it, Update would not see the last typed value.
        Me.InformaBindingSource.EndEdit()
        Me.InformaTableAdapter.Update(Me.Database1DataSet1.informa)

        ' Refills informa from the database after the write, so the boxes show the stored values
        ' rather than the edited copies.
        Me.InformaTableAdapter.Fill(Me.Database1DataSet1.informa)
        Button2.Visible = False
        Button5.Visible = False
        AddPhotoToolStripMenuItem.Enabled = True

        SchoolDetailsToolStripMenuItem.Enabled = True
        ChangeToolStripMenuItem.Enabled = True

        PRODUCTToolStripMenuItem.Enabled = True
        ChangeResetCodeToolStripMenuItem.Enabled = True
        GroupBox2.SendToBack()


    End Sub

    ''' <summary>
    ''' Saves the performance grid and closes its panel, in this order: commit the pending row,
    ''' write every changed table of Database3DataSet2 through the manager, refill verperf, then
    ''' hide GroupBox5.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.VerperfBindingSource.EndEdit()
        ' UpdateAll covers all tables in Database3DataSet2 that the manager has adapters for, not
        ' only verperf.
        Me.TableAdapterManager8.UpdateAll(Me.Database3DataSet2)
        Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
        GroupBox5.Visible = False

    End Sub
    ''' <summary>
    ''' Shows the performance panel and reloads verperf each time, so edits that were never saved
    ''' are replaced by the stored rows.
    ''' </summary>
    Private Sub PerformanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PerformanceToolStripMenuItem.Click
        GroupBox5.Visible = True
        Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)

    End Sub
    ''' <summary>
    ''' Replaces the grid's default data error dialog with a short message for the performance grid.
    ''' </summary>
    Private Sub VerperfDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles VerperfDataGridView.DataError

        Try
            MessageBox.Show("INNER EXCEPTION,RETRY", "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Setting Cancel keeps the user in the bad cell, so they must type a value the column
            ' accepts before leaving it.
            e.Cancel = True

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Unlike the other grid error handlers, this one does not cancel and keep the user in the
    ''' cell: any data error in the photo grid closes and disposes the whole form after the message.
    ''' </summary>
    Private Sub SphotDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles SphotDataGridView.DataError

        MessageBox.Show("INNER EXCEPTION", "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Me.Close()
        Me.Dispose()

    End Sub

    ''' <summary>
    ''' Same data error handling as the performance grid, for the student details grid.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError


        Try
            MessageBox.Show("INNER EXCEPTION,RETRY", "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same data error handling for DataGridView2, with a message that points at an invalid
    ''' character.
    ''' </summary>
    Private Sub DataGridView2_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView2.DataError

        Try
            MessageBox.Show("INNER EXCEPTION,INVALID CHARACTER; RETRY", "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Checks that a year is chosen and confirmed, then marks the change as a de-promotion and
    ''' opens projt.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' IsNumeric is False for empty text as well as for words, so an empty ComboBox1 also gets
        ' the "select the correct year" message.
        Dim ans As Boolean = Not (IsNumeric(ComboBox1.Text))
        If ans Then
            MsgBox("Please select the correct year")

        Else

            ' Only OK goes on; Cancel or closing the box leaves the form unchanged.
            ans = (MsgBox("STUDENTS WILL BE DE-PROMOTED BY ONE CLASS OK? proceed?", MsgBoxStyle.OkCancel, "PROMOTE TO NEXT CLASS") = MsgBoxResult.Ok)

            If ans Then

                ' Both texts are set before projt is shown, so they already hold these values when
                ' it opens.
                Lchyear.Text = "changeyear"
                Button6.Text = "depromo"
                projt.Show()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears an entry of exactly "0" when the box loses focus; "00" or " 0" stay as typed.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If TextBox1.Text = "0" Then
            TextBox1.Text = ""


        End If
    End Sub

    Private Sub sphotosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sphotosToolStripMenuItem.Click
        fphoto.Show()

    End Sub
    ''' <summary>
    ''' Limits typed text in performance grid cells to 45 characters.
    ''' </summary>
    Private Sub VerperfDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles VerperfDataGridView.EditingControlShowing
        Try
            Dim tb As TextBox
            ' TryCast gives Nothing for editing controls that are not text boxes, such as check
            ' box or combo box cells, so those cells are left alone.
            tb = TryCast(e.Control, TextBox)
            If tb IsNot Nothing Then
                tb.MaxLength = 45

            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Sets up each text cell edit in the student grid: 30 characters at most, typed letters forced
    ''' to upper case.
    ''' </summary>
    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Try

            Dim tb As TextBox
            tb = TryCast(e.Control, TextBox)
            If tb IsNot Nothing Then
                tb.MaxLength = 30
                tb.CharacterCasing = CharacterCasing.Upper
                ' The flag goes up as soon as a text cell enters edit mode, even if the value is
                ' then left as it was, so any edit attempt triggers the unsaved changes prompts.
                hasChanged = True


            End If

        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Same 30-character, upper-case limits for DataGridView2, but its edits do not raise
    ''' hasChanged, so they never trigger the unsaved changes prompts.
    ''' </summary>
    Private Sub DataGridView2_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing
        Try
            Dim tb As TextBox
            tb = TryCast(e.Control, TextBox)
            If tb IsNot Nothing Then
                tb.MaxLength = 30
                tb.CharacterCasing = CharacterCasing.Upper

            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' LoadStudentDetails runs first, so the student data is loaded before the grid is configured below.
    ''' </summary>
    Private Sub StudentDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StudentDetailsToolStripMenuItem.Click
        LoadStudentDetails()
        GroupBox6.Visible = True
        ' CheckBox1 stays disabled until a stream filter is chosen, and the stream handlers enable
        ' it again.
        CheckBox1.Enabled = False
        ' projt and Form2 are closed and disposed before the panel is used, so neither stays open
        ' over the student details.
        projt.Close()
        projt.Dispose()
        Form2.Close()

        Form2.Dispose()
        ' Clearing TextBox3 and TextBox4 drops the class and stream of any earlier visit, so
        ' filters are built again from new choices.
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        ' The six stream radio buttons take their captions from St1TextBox to St6TextBox, and each
        ' caption is what gets appended to the class to build the stream filter.
        RadioButton6.Text = St1TextBox.Text
        RadioButton7.Text = St2TextBox.Text
        RadioButton8.Text = St3TextBox.Text
        RadioButton9.Text = St4TextBox.Text
        RadioButton10.Text = St5TextBox.Text
        RadioButton11.Text = St6TextBox.Text
        ' These buttons and menus stay disabled while the panel is open, and Button8 enables them
        ' again when it closes.
        btnxstudent.Enabled = False
        btexam.Enabled = False
        AcademicsToolStripMenuItem.Enabled = False
        DeleterecordsToolStripMenuItem.Enabled = False
        ' Columns are addressed by position, so the grid's source must have at least ten columns
        ' in this order; ADM NO., CLASS and STREAM are read-only and NAME stays frozen while
        ' scrolling.
        DataGridView1.Columns(1).Frozen = True
        DataGridView1.Columns(0).ReadOnly = True
        DataGridView1.Columns(3).ReadOnly = True
        DataGridView1.Columns(4).ReadOnly = True
        DataGridView1.Columns(0).HeaderText = "ADM NO."
        DataGridView1.Columns(1).HeaderText = "NAME"
        DataGridView1.Columns(2).HeaderText = "GENDER"
        DataGridView1.Columns(3).HeaderText = "CLASS"
        DataGridView1.Columns(4).HeaderText = "STREAM"
        DataGridView1.Columns(5).HeaderText = "HOUSE"

        DataGridView1.Columns(6).HeaderText = "CLUBS"
        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"

    End Sub

    ''' <summary>
    ''' Saves all pupil edits in dsPupils through the data module.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Commits the cell and the row being edited before the changes are written.
        DataGridView1.EndEdit()
        Me.BindingContext(DataGridView1.DataSource, DataGridView1.DataMember).EndCurrentEdit()
        Try
            ' Savepupils receives the whole dataset, not only the filtered view, so changes made
            ' under earlier filters are saved too.
            SchoolData.schoolData.DataModule.Savepupils(dsPupils)
            ' The flag goes down only after a save without an exception; on failure it stays up,
            ' so later filter changes and closing still ask before dropping changes.
            hasChanged = False
        Catch ex As Exception
            MsgBox("Data not saved, " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the student details panel, asking first when hasChanged is up.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If hasChanged = True Then
            ' Answering No leaves everything as it is, with the panel open and the flag still up.
            If MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!") = MsgBoxResult.No Then Exit Sub
        End If
        ' The flag goes down here because the user either had no changes or chose to drop them.
        hasChanged = False
        GroupBox6.Visible = False
        btnxstudent.Enabled = True
        btexam.Enabled = True
        AcademicsToolStripMenuItem.Enabled = True
        DeleterecordsToolStripMenuItem.Enabled = True
        ' The main list takes back dsPupils.
        LoadData()
    End Sub

    ''' <summary>
    ''' The stream filters of streams 5 and 6, as RadioButton6 to RadioButton9 filter the others.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged, RadioButton11.CheckedChanged
        ' Both buttons share this handler, so the clicked button comes from sender instead of a
        ' named control.
        Dim stream As RadioButton = CType(sender, RadioButton)
        If stream.Checked = True Then
            ' The filter text joins the class and the stream caption with nothing between them;
            ' with class "2" and caption "E", TextBox4 becomes "2E".
            TextBox4.Text = TextBox3.Text & stream.Text
            If hasChanged = True Then
                ' TextBox4 has already changed when this prompt appears, so on No it still holds
                ' the new class and stream text while the grid keeps its old filter.
                If MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!") = MsgBoxResult.No Then
                    ' Unchecking fires this handler again with Checked False, and that call does
                    ' nothing, so refusing causes no second prompt or filter.
                    stream.Checked = False
                    Exit Sub
                End If
            End If
            ' Any exception in this block, for example a missing "school" table or a grid with
            ' fewer than ten columns, is ignored and leaves the grid as it was.
            Try
                DataGridView1.Enabled = True
                With dsPupils.Tables("school")
                    ' Quotes are doubled so a caption such as O'B becomes 'O''B' in the
                    ' expression; LIKE with a trailing % matches prefixes, so "2E" also matches
                    ' "2EAST".
                    .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                    CheckBox1.Enabled = True
                    DataGridView1.DataSource = .DefaultView
                End With
                ' The column settings are applied again after DataSource is assigned, so they hold
                ' on whatever columns the grid has after binding.
                DataGridView1.Columns(1).Frozen = True
                DataGridView1.Columns(0).ReadOnly = True
                DataGridView1.Columns(3).ReadOnly = True
                DataGridView1.Columns(4).ReadOnly = True
                DataGridView1.Columns(0).HeaderText = "ADM NO."
                DataGridView1.Columns(1).HeaderText = "NAME"
                DataGridView1.Columns(2).HeaderText = "GENDER"
                DataGridView1.Columns(3).HeaderText = "CLASS"
                DataGridView1.Columns(4).HeaderText = "STREAM"
                DataGridView1.Columns(5).HeaderText = "HOUSE"
                DataGridView1.Columns(6).HeaderText = "CLUBS"
                DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
            Catch ex As Exception
            End Try
            ' The flag goes down even when the filter block failed.
            hasChanged = False
        End If
    End Sub

    ''' <summary>
    ''' Applies a class filter to the pupil table after the user picks a class in ComboBox7, first
    ''' asking about unsaved changes when hasChanged is up.
    ''' </summary>
    Private Sub ComboBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox7.SelectedIndexChanged
        Try

            ' The outer Try around both branches ignores any exception thrown while asking or
            ' filtering.
            If hasChanged = True Then
                Dim result As MsgBoxResult = MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!")
                If (result = MsgBoxResult.No) Then
                    ' On No, TextBox3 and the row filter stay as they were, but ComboBox7 keeps
                    ' showing the newly picked class.
                    ComboBox7.Visible = True

                Else
                    ' TextBox3 holds the chosen class, which the stream handlers later join with a
                    ' stream caption to build TextBox4.
                    TextBox3.Text = ComboBox7.Text
                    Try



                        With dsPupils.Tables("school")
                            ' This filters the Form column and replaces the whole RowFilter,
                            ' including any stream filter; DataSource is not assigned here, so the
                            ' grid shows this filter only if it is already bound to this same
                            ' DefaultView.
                            .DefaultView.RowFilter = "Form like '" & Replace(TextBox3.Text, "'", "''") & "%'"

                            If .DefaultView.Count = 0 Then

                            End If


                            ' Columns are addressed by position as in the stream handlers; fewer
                            ' than ten columns throws, and the exception is ignored.
                            DataGridView1.Columns(1).Frozen = True
                            DataGridView1.Columns(0).ReadOnly = True
                            DataGridView1.Columns(3).ReadOnly = True
                            DataGridView1.Columns(4).ReadOnly = True
                            DataGridView1.Columns(0).HeaderText = "ADM NO."
                            DataGridView1.Columns(1).HeaderText = "NAME"
                            DataGridView1.Columns(2).HeaderText = "GENDER"
                            DataGridView1.Columns(3).HeaderText = "CLASS"
                            DataGridView1.Columns(4).HeaderText = "STREAM"
                            DataGridView1.Columns(5).HeaderText = "HOUSE"

                            DataGridView1.Columns(6).HeaderText = "CLUBS"
                            DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                            DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                            DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                            ' Every stream button is unchecked so a stream must be picked again
                            ' for the new class; those handlers act only when a button becomes
                            ' checked, so unchecking here applies no filter.
                            RadioButton6.Checked = False
                            RadioButton7.Checked = False
                            RadioButton8.Checked = False
                            RadioButton9.Checked = False
                            RadioButton10.Checked = False
                            RadioButton11.Checked = False
                            ' CheckBox1 is disabled again because only a class is selected now,
                            ' and a stream handler will enable it.
                            CheckBox1.Enabled = False
                        End With
                    Catch ex As Exception
                    End Try

                    ' The flag goes down after the user agreed to drop changes, even if the filter
                    ' block failed.
                    hasChanged = False
                End If


            Else
                ' With no unsaved changes the filter is applied at once, in the same way as after
                ' a Yes answer.
                TextBox3.Text = ComboBox7.Text
                Try



                    With dsPupils.Tables("school")
                        ' With class "3" the expression is Form like '3%', which also matches any
                        ' longer value starting with 3.
                        .DefaultView.RowFilter = "Form like '" & Replace(TextBox3.Text, "'", "''") & "%'"

                        If .DefaultView.Count = 0 Then

                        End If

                        DataGridView1.Columns(1).Frozen = True
                        DataGridView1.Columns(0).ReadOnly = True
                        DataGridView1.Columns(3).ReadOnly = True
                        DataGridView1.Columns(4).ReadOnly = True
                        DataGridView1.Columns(0).HeaderText = "ADM NO."
                        DataGridView1.Columns(1).HeaderText = "NAME"
                        DataGridView1.Columns(2).HeaderText = "GENDER"
                        DataGridView1.Columns(3).HeaderText = "CLASS"
                        DataGridView1.Columns(4).HeaderText = "STREAM"
                        DataGridView1.Columns(5).HeaderText = "HOUSE"

                        DataGridView1.Columns(6).HeaderText = "CLUBS"
                        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                        RadioButton6.Checked = False
                        RadioButton7.Checked = False
                        RadioButton8.Checked = False
                        RadioButton9.Checked = False
                        RadioButton10.Checked = False
                        RadioButton11.Checked = False
                        CheckBox1.Enabled = False
                    End With
                Catch ex As Exception
                End Try

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Stream filter for the first stream caption; RadioButton7 to RadioButton9 repeat this logic
    ''' for their own buttons.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            ' The filter text is built before the prompt, so after a No answer TextBox4 still
            ' holds the new class and stream text.
            TextBox4.Text = TextBox3.Text & RadioButton6.Text
            If hasChanged = True Then
                Dim result As MsgBoxResult = MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!")
                If (result = MsgBoxResult.No) Then
                    ' Unchecking runs this handler again with Checked False, which does nothing,
                    ' so no second prompt appears.
                    RadioButton6.Checked = False

                Else
                    Try
                        DataGridView1.Enabled = True

                        With dsPupils.Tables("school")
                            ' The stream filter keeps the class prefix: with TextBox3 "1" and
                            ' caption "W", rows whose stream starts with "1W" stay in view.
                            .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                            CheckBox1.Enabled = True
                            If .DefaultView.Count = 0 Then

                            End If

                            ' Binding the grid to the table's DefaultView means later RowFilter
                            ' changes on that view, such as the class filter from ComboBox7, show
                            ' up in the grid directly.
                            DataGridView1.DataSource = .DefaultView
                        End With

                        DataGridView1.Columns(1).Frozen = True
                        DataGridView1.Columns(0).ReadOnly = True
                        DataGridView1.Columns(3).ReadOnly = True
                        DataGridView1.Columns(4).ReadOnly = True
                        DataGridView1.Columns(0).HeaderText = "ADM NO."
                        DataGridView1.Columns(1).HeaderText = "NAME"
                        DataGridView1.Columns(2).HeaderText = "GENDER"
                        DataGridView1.Columns(3).HeaderText = "CLASS"
                        DataGridView1.Columns(4).HeaderText = "STREAM"
                        DataGridView1.Columns(5).HeaderText = "HOUSE"
                        DataGridView1.Columns(6).HeaderText = "CLUBS"
                        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                    Catch ex As Exception
                    End Try

                    ' The flag goes down after the user agreed to drop changes; in the other
                    ' branch it is already down, so it is not set there.
                    hasChanged = False
                End If


            Else
                ' Same filtering and grid setup as above, with no prompt because there are no
                ' unsaved changes.
                Try
                    DataGridView1.Enabled = True

                    With dsPupils.Tables("school")
                        .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                        CheckBox1.Enabled = True
                        If .DefaultView.Count = 0 Then

                        End If

                        DataGridView1.DataSource = .DefaultView

                    End With

                    DataGridView1.Columns(1).Frozen = True
                    DataGridView1.Columns(0).ReadOnly = True
                    DataGridView1.Columns(3).ReadOnly = True
                    DataGridView1.Columns(4).ReadOnly = True
                    DataGridView1.Columns(0).HeaderText = "ADM NO."
                    DataGridView1.Columns(1).HeaderText = "NAME"
                    DataGridView1.Columns(2).HeaderText = "GENDER"
                    DataGridView1.Columns(3).HeaderText = "CLASS"
                    DataGridView1.Columns(4).HeaderText = "STREAM"
                    DataGridView1.Columns(5).HeaderText = "HOUSE"
                    DataGridView1.Columns(6).HeaderText = "CLUBS"
                    DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                    DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                    DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                Catch ex As Exception
                End Try

            End If

        End If
    End Sub

    ''' <summary>
    ''' Stream filter for the second stream caption, with the same prompt, filter and column setup
    ''' as RadioButton6.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            TextBox4.Text = TextBox3.Text & RadioButton7.Text
            If hasChanged = True Then
                Dim result As MsgBoxResult = MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!")
                If (result = MsgBoxResult.No) Then
                    ' Refusing the prompt unchecks this button, and the handler returns without
                    ' acting on that second call.
                    RadioButton7.Checked = False

                Else
                    Try
                        DataGridView1.Enabled = True

                        With dsPupils.Tables("school")
                            .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                            CheckBox1.Enabled = True
                            If .DefaultView.Count = 0 Then

                            End If

                            DataGridView1.DataSource = .DefaultView
                        End With

                        DataGridView1.Columns(1).Frozen = True
                        DataGridView1.Columns(0).ReadOnly = True
                        DataGridView1.Columns(3).ReadOnly = True
                        DataGridView1.Columns(4).ReadOnly = True
                        DataGridView1.Columns(0).HeaderText = "ADM NO."
                        DataGridView1.Columns(1).HeaderText = "NAME"
                        DataGridView1.Columns(2).HeaderText = "GENDER"
                        DataGridView1.Columns(3).HeaderText = "CLASS"
                        DataGridView1.Columns(4).HeaderText = "STREAM"
                        DataGridView1.Columns(5).HeaderText = "HOUSE"
                        DataGridView1.Columns(6).HeaderText = "CLUBS"
                        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"


                    Catch ex As Exception
                    End Try

                    ' hasChanged goes down once the user agreed to drop changes, even if filtering
                    ' threw.
                    hasChanged = False
                End If


            Else
                ' No unsaved changes, so the filter on TextBox4 is applied straight away.
                Try

                    DataGridView1.Enabled = True

                    With dsPupils.Tables("school")
                        .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                        CheckBox1.Enabled = True
                        If .DefaultView.Count = 0 Then

                        End If

                        DataGridView1.DataSource = .DefaultView

                    End With

                    DataGridView1.Columns(1).Frozen = True
                    DataGridView1.Columns(0).ReadOnly = True
                    DataGridView1.Columns(3).ReadOnly = True
                    DataGridView1.Columns(4).ReadOnly = True
                    DataGridView1.Columns(0).HeaderText = "ADM NO."
                    DataGridView1.Columns(1).HeaderText = "NAME"
                    DataGridView1.Columns(2).HeaderText = "GENDER"
                    DataGridView1.Columns(3).HeaderText = "CLASS"
                    DataGridView1.Columns(4).HeaderText = "STREAM"
                    DataGridView1.Columns(5).HeaderText = "HOUSE"
                    DataGridView1.Columns(6).HeaderText = "CLUBS"
                    DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                    DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                    DataGridView1.Columns(9).HeaderText = "FEE BALANCE"

                Catch ex As Exception
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Stream filter for the third stream caption, with the same prompt, filter and column setup as
    ''' RadioButton6.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            TextBox4.Text = TextBox3.Text & RadioButton8.Text
            If hasChanged = True Then
                Dim result As MsgBoxResult = MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!")
                If (result = MsgBoxResult.No) Then
                    ' Unchecking leaves the old filter on the grid, while TextBox4 keeps the newly
                    ' built text.
                    RadioButton8.Checked = False

                Else
                    Try
                        DataGridView1.Enabled = True

                        With dsPupils.Tables("school")
                            .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                            CheckBox1.Enabled = True
                            If .DefaultView.Count = 0 Then

                            End If

                            DataGridView1.DataSource = .DefaultView
                        End With

                        DataGridView1.Columns(1).Frozen = True
                        DataGridView1.Columns(0).ReadOnly = True
                        DataGridView1.Columns(3).ReadOnly = True
                        DataGridView1.Columns(4).ReadOnly = True
                        DataGridView1.Columns(0).HeaderText = "ADM NO."
                        DataGridView1.Columns(1).HeaderText = "NAME"
                        DataGridView1.Columns(2).HeaderText = "GENDER"
                        DataGridView1.Columns(3).HeaderText = "CLASS"
                        DataGridView1.Columns(4).HeaderText = "STREAM"
                        DataGridView1.Columns(5).HeaderText = "HOUSE"
                        DataGridView1.Columns(6).HeaderText = "CLUBS"
                        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"

                    Catch ex As Exception
                    End Try

                    hasChanged = False
                End If


            Else
                ' With no unsaved changes, the grid is enabled and bound to the filtered view
                ' without asking.
                Try
                    DataGridView1.Enabled = True

                    With dsPupils.Tables("school")
                        .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                        CheckBox1.Enabled = True
                        If .DefaultView.Count = 0 Then

                        End If

                        DataGridView1.DataSource = .DefaultView

                    End With

                    DataGridView1.Columns(1).Frozen = True
                    DataGridView1.Columns(0).ReadOnly = True
                    DataGridView1.Columns(3).ReadOnly = True
                    DataGridView1.Columns(4).ReadOnly = True
                    DataGridView1.Columns(0).HeaderText = "ADM NO."
                    DataGridView1.Columns(1).HeaderText = "NAME"
                    DataGridView1.Columns(2).HeaderText = "GENDER"
                    DataGridView1.Columns(3).HeaderText = "CLASS"
                    DataGridView1.Columns(4).HeaderText = "STREAM"
                    DataGridView1.Columns(5).HeaderText = "HOUSE"
                    DataGridView1.Columns(6).HeaderText = "CLUBS"
                    DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                    DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                    DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                Catch ex As Exception
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Stream filter for the fourth stream caption, with the same prompt, filter and column setup
    ''' as RadioButton6.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If RadioButton9.Checked = True Then
            TextBox4.Text = TextBox3.Text & RadioButton9.Text
            If hasChanged = True Then
                Dim result As MsgBoxResult = MsgBox("Your changes have not been saved, are you sure you want to exit?", MsgBoxStyle.YesNo, "Unsaved changes detected!!")
                If (result = MsgBoxResult.No) Then
                    ' Refusing keeps the current rows; the handler call caused by unchecking does
                    ' nothing.
                    RadioButton9.Checked = False

                Else
                    Try
                        DataGridView1.Enabled = True

                        With dsPupils.Tables("school")
                            .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                            CheckBox1.Enabled = True
                            If .DefaultView.Count = 0 Then

                            End If

                            DataGridView1.DataSource = .DefaultView
                        End With

                        DataGridView1.Columns(1).Frozen = True
                        DataGridView1.Columns(0).ReadOnly = True
                        DataGridView1.Columns(3).ReadOnly = True
                        DataGridView1.Columns(4).ReadOnly = True
                        DataGridView1.Columns(0).HeaderText = "ADM NO."
                        DataGridView1.Columns(1).HeaderText = "NAME"
                        DataGridView1.Columns(2).HeaderText = "GENDER"
                        DataGridView1.Columns(3).HeaderText = "CLASS"
                        DataGridView1.Columns(4).HeaderText = "STREAM"
                        DataGridView1.Columns(5).HeaderText = "HOUSE"
                        DataGridView1.Columns(6).HeaderText = "CLUBS"
                        DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                        DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                        DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                    Catch ex As Exception
                    End Try

                    hasChanged = False
                End If


            Else
                ' Without pending changes the filter is applied at once, and any exception in the
                ' block is ignored.
                Try
                    DataGridView1.Enabled = True

                    With dsPupils.Tables("school")
                        .DefaultView.RowFilter = "stream like '" & Replace(TextBox4.Text, "'", "''") & "%'"
                        CheckBox1.Enabled = True
                        If .DefaultView.Count = 0 Then

                        End If
                        DataGridView1.DataSource = .DefaultView

                    End With

                    DataGridView1.Columns(1).Frozen = True
                    DataGridView1.Columns(0).ReadOnly = True
                    DataGridView1.Columns(3).ReadOnly = True
                    DataGridView1.Columns(4).ReadOnly = True
                    DataGridView1.Columns(0).HeaderText = "ADM NO."
                    DataGridView1.Columns(1).HeaderText = "NAME"
                    DataGridView1.Columns(2).HeaderText = "GENDER"
                    DataGridView1.Columns(3).HeaderText = "CLASS"
                    DataGridView1.Columns(4).HeaderText = "STREAM"
                    DataGridView1.Columns(5).HeaderText = "HOUSE"
                    DataGridView1.Columns(6).HeaderText = "CLUBS"
                    DataGridView1.Columns(7).HeaderText = "PARENTNAME"
                    DataGridView1.Columns(8).HeaderText = "KCPEMARKS"
                    DataGridView1.Columns(9).HeaderText = "FEE BALANCE"
                Catch ex As Exception
                End Try

            End If
        End If
    End Sub

End Class
