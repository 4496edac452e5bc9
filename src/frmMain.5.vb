Imports Microsoft.Office.Interop
Imports System.IO
Imports System.Data.SqlServerCe
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "PasteTable"
    ''' <summary>
    ''' Option for pasting a whole class table. The OK path sets up the paste grid and its buttons.
    ''' Cancel hides the option panel and leaves nothing else changed.
    ''' </summary>
    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so the prompt runs only when the option
        ' becomes checked.
        If RadioButton13.Checked = True Then
            If MsgBox("You should have copied a table already to be able to " & RadioButton13.Text & ". Otherwise cancel and copy data first, you are allowed to copy and paste data up to 60 members of a class, not individuals, and the table should have TWO EMPTY columns after gender column for class and class stream, insert the columns if missing.", MsgBoxStyle.OkCancel, "PASTE TABLE") = vbOK Then
                ' Only this option shows DataGridView2 and Button12. It also starts with Button13
                ' enabled and Button12 disabled, and hides Button9 as well as Button10. The other
                ' paste options leave these as they are.
                Button13.Visible = True
                Button12.Visible = True
                GroupBox8.SendToBack()
                DataGridView2.Visible = True
                Button13.Enabled = True
                Button12.Enabled = False
                Button9.Visible = False
                Button10.Visible = False
            Else
                ' Unchecking raises CheckedChanged again with Checked False, which the guard above
                ' skips. It also means clicking the option later raises the event and shows the
                ' prompt again.
                RadioButton13.Checked = False
                GroupBox8.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Partial-column paste option. On OK it only shows Button13, hides Button10 and sends the
    ''' panel back. RadioButton15 through RadioButton19 follow the same pattern with different
    ''' column counts in the prompt.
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
    ''' CheckBox2 works as a one-shot reset button, not a persistent setting.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            Me.GroupBox8.Visible = False
            ' Resetting itself raises this handler again with Checked False, which does nothing.
            ' The box is then ready for the next click.
            Me.CheckBox2.Checked = False
            Me.CheckBox1.Enabled = True
            ' Every paste option is cleared. A radio button left checked raises no CheckedChanged
            ' when clicked again, so its prompt would never reappear. Each option handler skips
            ' the unchecked case, so no prompts appear here.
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
    ''' CheckBox1 works as a one-shot button that opens the paste option panel on top of the other
    ''' controls.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.GroupBox8.Visible = True
            Me.GroupBox8.BringToFront()
            ' Unchecked straight away so the next click checks it again and reopens the panel. The
            ' re-raised event is skipped by the guard.
            CheckBox1.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Fee balance paste option. It follows the same OK and Cancel pattern as the partial-column
    ''' options, with its own prompt title.
    ''' </summary>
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
        ' SetToolTip replaces any text already set for Label4, so setting it on every hover does
        ' not stack tips.
        ToolTip1.SetToolTip(Label4, "The program works with short date of the format dd,mm,yy only.")
    End Sub


#End Region
   
End Class
