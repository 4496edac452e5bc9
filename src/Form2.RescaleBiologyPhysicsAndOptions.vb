' Rescales a mark box on Form2 from the out-of value in TextBox1 to the value in Label2 when
' CheckBox5 or CheckBox6 is ticked, and puts the original mark back when it is unticked. The exam
' radio button checked on frmMain picks which box is rescaled. Lb and Lp keep the text from before
' the rescale, and convertedBox5 and convertedBox6 remember which box changed, so each tick must
' be paired with an untick on the same box. The other handlers fill the captions of CheckBox10 to
' CheckBox12 from frmMain according to the option chosen in ComboBox1. They also put editing of
' mIDt behind a GroupBox1 prompt, which Button3 opens and Button1 compares with frmMain's
' PasswordTextBox.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' The box that each of CheckBox5 and CheckBox6 rescaled, so unticking puts the mark back
    ' into that same box.
    Private convertedBox5 As System.Windows.Forms.Control
    Private convertedBox6 As System.Windows.Forms.Control

    ''' <summary>
    ''' Runs on both ticking and unticking. On ticking, each checked radio button among RadioButton1
    ''' to RadioButton4 and RadioButton12 on frmMain has its own block, acting on bta, btb, btc, btd
    ''' or Tex5. Lb takes that box's text before anything else, and the box is recorded in
    ''' convertedBox5 only after its new text is written.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked = True Then
            ' Label1 shows the caption of whichever of CheckBox5 and CheckBox6 was ticked last.
            Label1.Text = CheckBox5.Text
            ' A TextBox1 entry that is not an integer leaves Label6 as it was, and the rescale
            ' below reports it. The Validating handler replaces an empty or "0" entry with
            ' Label2's value.
            Try
                frmMain.Label6.Text = CInt(TextBox1.Text)
            Catch ex As Exception
            End Try
            If frmMain.RadioButton1.Checked = True Then
                Try
                    Lb.Text = bta.Text
                    Dim mark As Integer = bta.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    ' The / operator divides as Double, and assigning to Integer rounds to the
                    ' nearest value, with ties going to even: mark 35 out of 50 rescaled to 100
                    ' gives 0.7 * 100 = 70, while mark 5 out of 40 rescaled to 20 gives 2.5,
                    ' stored as 2.
                    Dim scaled As Integer = (mark / outOf) * target
                    bta.Text = scaled
                    convertedBox5 = bta
                    ' A positive original that rounds to 0 is raised to 1, so a nonzero mark never
                    ' shows as zero: mark 1 out of 60 rescaled to 20 gives 0.33, rounded to 0,
                    ' then set to 1. An original of 0 or below keeps the computed value.
                    If bta.Text = "0" Then
                        If CInt(Lb.Text) > 0 Then bta.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox5)
                End Try
            End If

            If frmMain.RadioButton2.Checked = True Then
                Try
                    Lb.Text = btb.Text
                    Dim mark As Integer = btb.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    btb.Text = scaled
                    convertedBox5 = btb
                    If btb.Text = "0" Then
                        If CInt(Lb.Text) > 0 Then btb.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox5)
                End Try
            End If

            If frmMain.RadioButton3.Checked = True Then
                Try
                    Lb.Text = btc.Text
                    Dim mark As Integer = btc.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    btc.Text = scaled
                    convertedBox5 = btc
                    If btc.Text = "0" Then
                        If CInt(Lb.Text) > 0 Then btc.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox5)
                End Try
            End If

            If frmMain.RadioButton4.Checked = True Then
                Try
                    Lb.Text = btd.Text
                    Dim mark As Integer = btd.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    btd.Text = scaled
                    convertedBox5 = btd
                    If btd.Text = "0" Then
                        If CInt(Lb.Text) > 0 Then btd.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox5)
                End Try
            End If
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Lb.Text = Tex5.Text
                    Dim mark As Integer = Tex5.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    Tex5.Text = scaled
                    convertedBox5 = Tex5
                    If Tex5.Text = "0" Then
                        If CInt(Lb.Text) > 0 Then Tex5.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox5)
                End Try
            End If
        End If
        ' Restores Lb into the box rescaled when the box was checked, whichever exam is chosen in
        ' frmMain now.
        If CheckBox5.Checked = False Then
            ' Lb.Text passes through CInt, so a stored 12.6 comes back as 13. When convertedBox5
            ' is Nothing, as when no rescale reached its assignment, none of these lines writes
            ' anything.
            If convertedBox5 Is bta Then bta.Text = CInt(Lb.Text)
            If convertedBox5 Is btb Then btb.Text = CInt(Lb.Text)
            If convertedBox5 Is btc Then btc.Text = CInt(Lb.Text)
            If convertedBox5 Is btd Then btd.Text = CInt(Lb.Text)
            If convertedBox5 Is Tex5 Then Tex5.Text = CInt(Lb.Text)
            ' Clearing it means a second untick, or an untick after a failed tick, cannot write Lb
            ' into a box.
            convertedBox5 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as CheckBox5, but over pta, ptb, ptc, ptd and Tex6 with Lp and
    ''' convertedBox6, so the two checkboxes can each hold their own original at the same time.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            Label1.Text = CheckBox6.Text
            Try
                ' frmMain.Label6 ends with the out-of value of whichever checkbox was ticked last.
                frmMain.Label6.Text = CInt(TextBox1.Text)
            Catch ex As Exception
            End Try
            If frmMain.RadioButton1.Checked = True Then
                Try
                    ' If any conversion below throws, the Catch reports it and unticks the box, and
                    ' the mark box keeps its text. The conversion throws when TextBox1 is 0, since
                    ' the quotient is then infinite or NaN.
                    Lp.Text = pta.Text
                    Dim mark As Integer = pta.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    pta.Text = scaled
                    convertedBox6 = pta
                    If pta.Text = "0" Then
                        If CInt(Lp.Text) > 0 Then pta.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox6)
                End Try
            End If

            If frmMain.RadioButton2.Checked = True Then
                Try
                    Lp.Text = ptb.Text
                    Dim mark As Integer = ptb.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    ptb.Text = scaled
                    convertedBox6 = ptb
                    If ptb.Text = "0" Then
                        If CInt(Lp.Text) > 0 Then ptb.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox6)
                End Try
            End If

            If frmMain.RadioButton3.Checked = True Then
                Try
                    Lp.Text = ptc.Text
                    Dim mark As Integer = ptc.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    ptc.Text = scaled
                    convertedBox6 = ptc
                    If ptc.Text = "0" Then
                        If CInt(Lp.Text) > 0 Then ptc.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox6)
                End Try
            End If

            If frmMain.RadioButton4.Checked = True Then
                Try
                    Lp.Text = ptd.Text
                    Dim mark As Integer = ptd.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    ptd.Text = scaled
                    convertedBox6 = ptd
                    If ptd.Text = "0" Then
                        If CInt(Lp.Text) > 0 Then ptd.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox6)
                End Try
            End If
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Lp.Text = Tex6.Text
                    Dim mark As Integer = Tex6.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text
                    Dim scaled As Integer = (mark / outOf) * target
                    Tex6.Text = scaled
                    convertedBox6 = Tex6
                    If Tex6.Text = "0" Then
                        If CInt(Lp.Text) > 0 Then Tex6.Text = "1"
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox6)
                End Try
            End If
        End If
        ' This restore uses the box rescaled when the box was checked, as in CheckBox5.
        If CheckBox6.Checked = False Then
            If convertedBox6 Is pta Then pta.Text = CInt(Lp.Text)
            If convertedBox6 Is ptb Then ptb.Text = CInt(Lp.Text)
            If convertedBox6 Is ptc Then ptc.Text = CInt(Lp.Text)
            If convertedBox6 Is ptd Then ptd.Text = CInt(Lp.Text)
            If convertedBox6 Is Tex6 Then Tex6.Text = CInt(Lp.Text)
            convertedBox6 = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Validating runs when focus leaves TextBox1. Only an exactly empty text or the literal "0" is
    ''' replaced, so entries such as "00" or a single space pass through unchanged.
    ''' </summary>
    Private Sub TextBox1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        If TextBox1.Text = "" Then TextBox1.Text = Label2.Text
        If TextBox1.Text = "0" Then TextBox1.Text = Label2.Text
    End Sub

    ''' <summary>
    ''' The chosen option text reaches frmMain.Lmaxs through TextBox2 and selects which three
    ''' frmMain text boxes give their text as captions for CheckBox10, CheckBox11 and CheckBox12.
    ''' Any other text leaves the captions as they were.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox2.Text = ComboBox1.Text
        frmMain.Lmaxs.Text = TextBox2.Text

        If TextBox2.Text = "1ST OPTION" Then
            CheckBox10.Text = frmMain.BusinessTextBox.Text
            CheckBox11.Text = frmMain.AgricultureTextBox.Text
            CheckBox12.Text = frmMain.ComputerTextBox.Text
        End If
        If TextBox2.Text = "2ND OPTION" Then
            CheckBox10.Text = frmMain.Oth1TextBox.Text
            CheckBox11.Text = frmMain.Oth2TextBox.Text
            CheckBox12.Text = frmMain.Oth3TextBox.Text
        End If
        If TextBox2.Text = "3RD OPTION" Then
            CheckBox10.Text = frmMain.Oth4TextBox.Text
            CheckBox11.Text = frmMain.Oth5TextBox.Text
            CheckBox12.Text = frmMain.Oth6TextBox.Text
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Closes the prompt without touching mIDt. GroupBox2 stays enabled and Enter still
        ' triggers Button1.
        GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' A matching entry makes mIDt editable. Either way the prompt is hidden, GroupBox2 is disabled
    ''' and Enter goes back to ButtoSAVE. A non-matching entry shows no message and leaves mIDt as
    ''' it was.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox3.Text = frmMain.PasswordTextBox.Text Then
            mIDt.BackColor = Color.White
            mIDt.ReadOnly = False
            GroupBox1.Visible = False
            GroupBox2.Enabled = False
        Else
            GroupBox1.Visible = False
            GroupBox2.Enabled = False
        End If
        Me.AcceptButton = ButtoSAVE
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Editing mIDt is offered only once ex3 shows any text other than this placeholder.
        If ex3.Text = "NO EXAM SELECTED" Then
            MsgBox("SELECT ANY OF THE EXAMS TO BE ABLE TO CHANGE ADM NO.") : Exit Sub
        End If
        Try
            ' Opens the prompt over the rest of the form with an empty TextBox3 in focus, and
            ' makes Enter submit it through Button1.
            GroupBox2.Enabled = True
            GroupBox1.Visible = True
            GroupBox1.BringToFront()
            TextBox3.Text = ""
            TextBox3.Focus()
            Me.AcceptButton = Button1
        Catch ex As Exception

        End Try
    End Sub

End Class
