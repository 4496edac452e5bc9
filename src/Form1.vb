''' <summary>
''' Lets the user edit the pupil list bound to Dg1, save it through
''' SchoolData.schoolData.DataModule, and then remove photo rows (on frmMain) and verperf rows whose
''' id column no longer matches any id in Dg1. Each matching pass walks the rows of one grid, keeps
''' the current id as text in Label2, scans Dg1 with Label3, and records a match in Label4. A row is
''' then kept or removed by comparing Label4 with Label2 as strings. The changes are written with
''' the table adapter managers, and the tables are refilled. Closing the form by any path runs
''' FormClosing, which refreshes frmMain and re-enables its buttons.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Passed to Dg1 as DataMember, so it must name a table inside the DataSet that Getpupils
    ''' returns.
    ''' </summary>
    Protected Const PRODUCT_TABLE_NAME As String = "school"

    ''' <summary>
    ''' Holds the DataSet from the latest LoadData, and Button1 saves it as it is. Each LoadData
    ''' replaces it, so edits in Dg1 that were not saved are lost on reload.
    ''' </summary>
    Private dsPupils As DataSet

    Friend Sub LoadData()
        dsPupils = SchoolData.schoolData.DataModule.Getpupils
        Me.Dg1.DataSource = dsPupils
        Me.Dg1.DataMember = PRODUCT_TABLE_NAME
    End Sub

    ''' <summary>
    ''' Runs for every Close in this form, including the ones in Button1, Button5 and the DataError
    ''' handler, so frmMain is refreshed before control goes back to it.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        frmMain.LoadData()
        frmMain.TextBox1.Focus()
        frmMain.TextBox1.SelectAll()
        frmMain.btnxstudent.Enabled = True
        frmMain.btexam.Enabled = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
        Call LoadData()
        ' Closes and disposes the projt and Form2 instances once this form has its data.
        projt.Close()
        projt.Dispose()
        Form2.Close()
        Form2.Dispose()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Label3 ends up holding the id of the last row read. Any row with id 0 sets Label2 to
        ' "0", which is the condition the save below depends on.
        Dim z As Integer
        For z = 0 To Dg1.RowCount - 1 Step 1
            Try
                Me.Label3.Text = ""
                Me.Label3.Text = CInt(Me.Dg1.Rows(z).Cells(0).Value)
            Catch ex As Exception

            End Try
            Try
                If Me.Label3.Text = "0" Then
                    Me.Label2.Text = "0"
                End If
            Catch exm As Exception
            End Try
        Next

        Try
            ' Example: with Dg1 ids 0, 4 and 9, the row with id 0 sets Label2 to "0", so neither
            ' warning fires and the Else branch saves. If no row has id 0, Label2 keeps its
            ' earlier text, such as "7", and the save is refused.
            If CInt(Me.Label2.Text) > 0 Then
                MessageBox.Show("REFERENCE ROW (0) CANNOT BE DELETED", "DELETED ENTRY!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                LoadData()
            ElseIf Me.Label2.Text = "" Then
                MessageBox.Show("REFERENCE ROW (0) CANNOT BE DELETED", "DELETED ENTRY!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                LoadData()
            Else
                Dim dsChanges As DataSet
                dsChanges = dsPupils.GetChanges()

                Try
                    ' The whole DataSet goes to Savepupils. On failure it reloads and exits, so no
                    ' photo or verperf rows are pruned.
                    SchoolData.schoolData.DataModule.Savepupils(dsPupils)
                Catch exs As Exception
                    MessageBox.Show(exs.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    LoadData()
                    Exit Sub
                End Try
                ' Dg1 is reloaded after the save, so the pruning below compares against the stored
                ' pupil ids and not the edited grid.
                Call LoadData()


                Try
                    Dim ido, k As Integer
                    ' The upper bound is read once, when the loop starts. Example with Dg1 ids {0,
                    ' 4, 9} and photo ids {4, 7, 9}: ido 0 matches 4 and is kept. ido 1 has no
                    ' match for 7, so Label4 still reads "4", the row is removed and ido drops to
                    ' 0. Next then rechecks index 1, which now holds 9, and keeps it.
                    For ido = 0 To (frmMain.SphotDataGridView.RowCount - 1) Step 1
                        Me.Label2.Text = ""
                        Try
                            Me.Label2.Text = CInt(frmMain.SphotDataGridView.Rows(ido).Cells(0).Value)
                        Catch exa As Exception
                            Me.Label2.Text = "0"
                        End Try

                        For k = 0 To (Me.Dg1.RowCount - 1) Step 1
                            Me.Label3.Text = ""
                            Try
                                Me.Label3.Text = CInt(Me.Dg1.Rows(k).Cells(0).Value)
                            Catch ex As Exception
                                Me.Label3.Text = "0"
                            End Try
                            Try
                                ' A text that is not numeric makes CInt throw. The empty Catch
                                ' treats that as no match for this k.
                                If CInt(Me.Label3.Text) = CInt(Me.Label2.Text) Then
                                    Me.Label4.Text = ""
                                    Me.Label4.Text = CInt(Me.Label2.Text)
                                End If
                            Catch exyt As Exception
                            End Try
                        Next
                        Try
                            ' Label4 is not reset for each photo row. It holds the last matched
                            ' id, and while it still has its designer text, the texts differ and
                            ' the row is removed.
                            If Me.Label4.Text = Me.Label2.Text Then
                                Me.Label4.Text = CInt(Me.Label2.Text)
                            Else
                                ' RemoveAt shifts later rows up by one. Decrementing ido makes
                                ' Next visit the same index again, so the shifted row is not
                                ' skipped.
                                frmMain.SphotBindingSource.RemoveAt(ido)
                                Try
                                    ido = ido - 1
                                Catch ex As Exception

                                End Try
                            End If
                        Catch ex2 As Exception

                        End Try
                    Next
                    ' Commits the pending binding edit, writes the removals for the whole dataset,
                    ' then refills sphot so frmMain shows the stored rows.
                    frmMain.SphotBindingSource.EndEdit()
                    frmMain.TableAdapterManager9.UpdateAll(frmMain.Database1DataSet3)
                    frmMain.SphotTableAdapter.Fill(frmMain.Database1DataSet3.sphot)
                    Lavali.Text = "deleted records cleared......."
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End Try
            End If

            ' Runs after every branch of the If above, including the two that refuse the save, so
            ' verperf rows are pruned against Dg1 as it was just reloaded.
            Try
                Dim ido, k As Integer
                For ido = 0 To (Me.VerperfDataGridView.RowCount - 1) Step 1
                    Me.Label2.Text = ""
                    Try
                        Me.Label2.Text = CInt(Me.VerperfDataGridView.Rows(ido).Cells(0).Value)
                    Catch exa As Exception
                        Me.Label2.Text = "0"
                    End Try

                    For k = 0 To (Me.Dg1.RowCount - 1) Step 1
                        Me.Label3.Text = ""
                        Try
                            Me.Label3.Text = CInt(Me.Dg1.Rows(k).Cells(0).Value)
                        Catch ex As Exception
                            Me.Label3.Text = "0"
                        End Try
                        Try
                            If CInt(Me.Label3.Text) = CInt(Me.Label2.Text) Then
                                Me.Label4.Text = ""
                                Me.Label4.Text = CInt(Me.Label2.Text)

                            End If
                        Catch exyt As Exception
                        End Try
                    Next
                    Try
                        If Me.Label4.Text = Me.Label2.Text Then
                            Me.Label4.Text = CInt(Me.Label2.Text)
                        Else
                            Me.VerperfBindingSource.RemoveAt(ido)
                            Try
                                ido = ido - 1
                            Catch ex As Exception

                            End Try
                        End If
                    Catch ex2 As Exception

                    End Try
                Next
                ' Validate pushes any pending cell edit into the source before EndEdit and
                ' UpdateAll write verperf.
                Me.Validate()
                Me.VerperfBindingSource.EndEdit()
                Me.TableAdapterManager3.UpdateAll(Me.Database3DataSet2)
                Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
            Catch ex As Exception
                MessageBox.Show(ex.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try

            ' Reached even when a pruning pass showed an error. Close raises FormClosing, which
            ' refreshes frmMain.
            Me.Close()
            Me.Dispose()
        Catch ex As Exception

            ' Any exception outside the inner handlers lands here, for example CInt failing on
            ' Label2's text. It shows the same message and reloads the grid instead of closing.
            MessageBox.Show("REFERENCE ROW (0) CANNOT BE DELETED", "DELETED ENTRY!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            LoadData()
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Lavali.Text = "Clearing exams history......."
        Lavali.Text = "Clearing photos......."
        ' Unlike Button1, nothing is saved from Dg1 here. Photos are pruned against whatever Dg1
        ' holds at the moment of the click.
        Try
            Dim ido, k As Integer
            For ido = 0 To (frmMain.SphotDataGridView.RowCount - 1) Step 1
                Me.Label2.Text = ""
                Try
                    Me.Label2.Text = CInt(frmMain.SphotDataGridView.Rows(ido).Cells(0).Value)
                Catch exa As Exception
                    Me.Label2.Text = "0"
                End Try

                For k = 0 To (Me.Dg1.RowCount - 1) Step 1
                    Me.Label3.Text = ""
                    Try
                        Me.Label3.Text = CInt(Me.Dg1.Rows(k).Cells(0).Value)
                    Catch ex As Exception
                        Me.Label3.Text = "0"
                    End Try
                    Try
                        If CInt(Me.Label3.Text) = CInt(Me.Label2.Text) Then
                            Me.Label4.Text = ""
                            Me.Label4.Text = CInt(Me.Label2.Text)
                        End If
                    Catch exyt As Exception
                    End Try
                Next
                Try
                    If Me.Label4.Text = Me.Label2.Text Then
                        Me.Label4.Text = CInt(Me.Label2.Text)
                    Else
                        frmMain.SphotBindingSource.RemoveAt(ido)
                        Try
                            ido = ido - 1
                        Catch ex As Exception
                        End Try
                    End If
                Catch ex2 As Exception
                End Try
            Next
            ' Same commit order as in Button1: validate, end the edit, update the dataset, then
            ' refill sphot from the database.
            Me.Validate()
            frmMain.SphotBindingSource.EndEdit()
            frmMain.TableAdapterManager9.UpdateAll(frmMain.Database1DataSet3)
            frmMain.SphotTableAdapter.Fill(frmMain.Database1DataSet3.sphot)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Leaving here skips both verperf passes and keeps the form open, so the status text
            ' stays at the photo stage.
            Exit Sub
        End Try

        ' First verperf pass, using the same Label2, Label3 and Label4 matching as the photo pass.
        Try
            Dim ido, k As Integer
            For ido = 0 To (Me.VerperfDataGridView.RowCount - 1) Step 1
                Me.Label2.Text = ""
                Try
                    Me.Label2.Text = CInt(Me.VerperfDataGridView.Rows(ido).Cells(0).Value)
                Catch exa As Exception
                    Me.Label2.Text = "0"
                End Try
                For k = 0 To (Me.Dg1.RowCount - 1) Step 1
                    Me.Label3.Text = ""
                    Try
                        Me.Label3.Text = CInt(Me.Dg1.Rows(k).Cells(0).Value)
                    Catch ex As Exception
                        Me.Label3.Text = "0"
                    End Try
                    Try
                        If CInt(Me.Label3.Text) = CInt(Me.Label2.Text) Then
                            Me.Label4.Text = ""
                            Me.Label4.Text = CInt(Me.Label2.Text)
                        End If
                    Catch exyt As Exception
                    End Try
                Next
                Try
                    If Me.Label4.Text = Me.Label2.Text Then
                        Me.Label4.Text = CInt(Me.Label2.Text)
                    Else
                        Me.VerperfBindingSource.RemoveAt(ido)
                        Try
                            ido = ido - 1
                        Catch ex As Exception
                        End Try
                    End If
                Catch ex2 As Exception
                End Try
            Next
            Me.Validate()
            Me.VerperfBindingSource.EndEdit()
            Me.TableAdapterManager3.UpdateAll(Me.Database3DataSet2)
            Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' Repeats the verperf pass over the table that was just refilled, with the same ids in
        ' Dg1.
        Try
            Dim ido, k As Integer
            For ido = 0 To (Me.VerperfDataGridView.RowCount - 1) Step 1
                Me.Label2.Text = ""
                Try
                    Me.Label2.Text = CInt(Me.VerperfDataGridView.Rows(ido).Cells(0).Value)
                Catch exa As Exception
                    Me.Label2.Text = "0"
                End Try
                For k = 0 To (Me.Dg1.RowCount - 1) Step 1
                    Me.Label3.Text = ""
                    Try
                        Me.Label3.Text = CInt(Me.Dg1.Rows(k).Cells(0).Value)
                    Catch ex As Exception
                        Me.Label3.Text = "0"
                    End Try
                    Try
                        If CInt(Me.Label3.Text) = CInt(Me.Label2.Text) Then
                            Me.Label4.Text = ""
                            Me.Label4.Text = CInt(Me.Label2.Text)
                        End If
                    Catch exyt As Exception
                    End Try
                Next
                Try
                    If Me.Label4.Text = Me.Label2.Text Then
                        Me.Label4.Text = CInt(Me.Label2.Text)
                    Else
                        Me.VerperfBindingSource.RemoveAt(ido)
                        Try
                            ido = ido - 1
                        Catch ex As Exception
                        End Try
                    End If
                Catch ex2 As Exception
                End Try
            Next
            Me.Validate()
            Me.VerperfBindingSource.EndEdit()
            Me.TableAdapterManager3.UpdateAll(Me.Database3DataSet2)
            Me.VerperfTableAdapter.Fill(Me.Database3DataSet2.verperf)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' Reached only when all three passes finish without a caught error.
        Lavali.Text = "Database cleaned......."

        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Close raises this form's FormClosing first, which calls frmMain.LoadData and re-enables its
    ''' buttons, and only then is frmMain closed.
    ''' </summary>
    Private Sub VerperfDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles VerperfDataGridView.DataError
        MessageBox.Show("INNER EXCEPTION", "DATA ERROR", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Me.Close()
        Me.Dispose()
        frmMain.Close()
    End Sub
End Class
