''' <summary>
''' Lets the user edit three text values copied from the main form, along with rows of several
''' tables, and save them together. On load, the tables are filled before the values are copied from
''' frmMain. On save, the motto is right-aligned to 30 characters and the three values are written
''' back to frmMain. Pending edits are then saved to the database, and the main form's tables and
''' radio button captions are refreshed.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TexaminTableAdapter.Fill(Me.Database3DataSet3.texamin)
        Me.TsubjectsTableAdapter.Fill(Me.Database3DataSet1.tsubjects)
        Me.MentsaTableAdapter.Fill(Me.Database2DataSet1.mentsa)
        UpdateOnChange(Me)
        Me.TextB1.Text = frmMain.Cave6TextBox.Text
        Me.TexG.Text = frmMain.St7TextBox.Text
        Me.Texmotto.Text = frmMain.Vgd1TextBox.Text

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Texmotto.SelectAll()
        Dim mottoLength As Integer
        ' The length is measured before any padding, so it reflects only what the user typed.
        mottoLength = Me.Texmotto.TextLength
        Me.Texmotto.DeselectAll()

        ' Thirty spaces are prepended so that taking the rightmost 30 characters right-aligns the
        ' motto. For example, "Hello" becomes 25 spaces followed by "Hello", and an empty motto
        ' becomes 30 spaces.
        Me.Tfity.Text = "                              "
        Me.Tfity.Text = Me.Tfity.Text + Me.Texmotto.Text

        Try
            ' Mottos of 31 or more characters skip this step and are kept unchanged.
            If mottoLength < 31 Then
                Me.Tfity.Text = Microsoft.VisualBasic.Right(Me.Tfity.Text, 30)
                Me.Texmotto.Text = Me.Tfity.Text
            End If
        Catch ex As Exception
        End Try
        ' The text boxes are written back first, so the later save and the RadioButton12 caption
        ' use the edited values.
        frmMain.Cave6TextBox.Text = Me.TextB1.Text
        frmMain.St7TextBox.Text = Me.TexG.Text
        frmMain.Vgd1TextBox.Text = Me.Texmotto.Text
        ' EndEdit commits the current row's pending edits to the dataset, and Update saves them to
        ' the database.
        Me.Validate()
        Me.MentsaBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Database2DataSet1)
        Me.TsubjectsBindingSource.EndEdit()
        Me.TsubjectsTableAdapter.Update(Me.Database3DataSet1.tsubjects)
        Me.TexaminBindingSource.EndEdit()
        Me.TexaminTableAdapter.Update(Me.Database3DataSet3.texamin)
        frmMain.RemembBindingSource.EndEdit()
        ' Each main-form table is updated and then refilled, so that form shows the saved rows.
        frmMain.RemembTableAdapter.Update(frmMain.Database3DataSet4.rememb)
        frmMain.RemembTableAdapter.Fill(frmMain.Database3DataSet4.rememb)
        frmMain.TexaminTableAdapter.Fill(frmMain.Database3DataSet3.texamin)
        frmMain.TsubjectsTableAdapter.Fill(frmMain.Database3DataSet1.tsubjects)
        frmMain.VeriBindingSource.EndEdit()
        frmMain.VeriTableAdapter.Update(frmMain.Database2DataSet.veri)
        frmMain.VeriTableAdapter.Fill(frmMain.Database2DataSet.veri)
        frmMain.GroveinBindingSource.EndEdit()
        frmMain.GroveinTableAdapter.Update(frmMain.Database4DataSet2.grovein)
        frmMain.GroveinTableAdapter.Fill(frmMain.Database4DataSet2.grovein)
        ' Captions are reset from the text boxes after the tables are refilled.
        frmMain.RadioButton1.Text = frmMain.Exa1TextBox.Text
        frmMain.RadioButton2.Text = frmMain.Exa2TextBox.Text
        frmMain.RadioButton3.Text = frmMain.Exa3TextBox.Text
        frmMain.RadioButton4.Text = frmMain.Exa4TextBox.Text
        frmMain.RadioButton12.Text = frmMain.Cave6TextBox.Text
        Me.Close()

    End Sub
End Class
