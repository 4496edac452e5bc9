' Handles the score grid, saving, a caption built from a combo box and radio buttons, and an
' optional rescaling of scores on this form. Saving fills every blank score box with "0", commits
' the current edit of the "school" binding on dsPupil, and hands dsPupil to SavePup. Only when
' that succeeds does it close the form and have MainForm reload. ComboB1 resets the six radio
' buttons and sets mform's text, and a radio button that becomes checked appends its own text to
' the combo text. Ticking CheckBox7 rescales the box or boxes chosen by frmMain's radio buttons
' from a maximum in TextBox1 to a maximum in Label2, keeping the raw text in Ljg and the box in
' convertedBox7. Unticking writes Ljg back into that box, and any rescale error unticks CheckBox7
' through RescaleFailed.
Imports SchoolData
Imports System.Data.SqlServerCe


Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' The box that CheckBox7 rescaled, so unticking puts the score back into that same box.
    Private convertedBox7 As System.Windows.Forms.Control

    Private Sub mta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mta.TextChanged
        ' Setting MaxLength on each change caps typing at three characters from the first edit
        ' onward. MaxLength limits only what the user types, not text assigned in code.
        mta.MaxLength = 3
    End Sub

    Private Sub mtb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtb.TextChanged
        mtb.MaxLength = 3
    End Sub

    Private Sub mtc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtc.TextChanged
        mtc.MaxLength = 3
    End Sub

    Private Sub mtd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mtd.TextChanged
        mtd.MaxLength = 3
    End Sub

    Private Sub eta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles eta.TextChanged
        eta.MaxLength = 3
    End Sub

    Private Sub etb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etb.TextChanged
        etb.MaxLength = 3
    End Sub

    Private Sub etc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etc.TextChanged
        etc.MaxLength = 3
    End Sub

    Private Sub etd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles etd.TextChanged
        etd.MaxLength = 3
    End Sub

    Private Sub kta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kta.TextChanged
        kta.MaxLength = 3
    End Sub

    Private Sub ktb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ktb.TextChanged
        ktb.MaxLength = 3
    End Sub

    Private Sub ktc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ktc.TextChanged
        ktc.MaxLength = 3
    End Sub

    Private Sub ktd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ktd.TextChanged
        ktd.MaxLength = 3
    End Sub

    Private Sub cta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cta.TextChanged
        cta.MaxLength = 3
    End Sub

    Private Sub ctb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctb.TextChanged
        ctb.MaxLength = 3
    End Sub

    Private Sub ctc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctc.TextChanged
        ctc.MaxLength = 3
    End Sub

    Private Sub ctd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctd.TextChanged
        ctd.MaxLength = 3
    End Sub

    Private Sub bta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bta.TextChanged
        bta.MaxLength = 3
    End Sub

    Private Sub btb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btb.TextChanged
        btb.MaxLength = 3
    End Sub

    Private Sub btc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btc.TextChanged
        btc.MaxLength = 3
    End Sub

    Private Sub btd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btd.TextChanged
        btd.MaxLength = 3
    End Sub

    Private Sub pta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pta.TextChanged
        pta.MaxLength = 3
    End Sub

    Private Sub ptb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ptb.TextChanged
        ptb.MaxLength = 3
    End Sub

    Private Sub ptc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ptc.TextChanged
        ptc.MaxLength = 3
    End Sub

    Private Sub ptd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ptd.TextChanged
        ptd.MaxLength = 3
    End Sub

    ''' <summary>
    ''' gta to gtd and Tex7 are also rewritten by the CheckBox7 rescale, and text written from code
    ''' is not held to this three-character cap.
    ''' </summary>
    Private Sub gta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gta.TextChanged
        gta.MaxLength = 3
    End Sub

    Private Sub gtb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gtb.TextChanged
        gtb.MaxLength = 3
    End Sub

    Private Sub gtc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gtc.TextChanged
        gtc.MaxLength = 3
    End Sub

    Private Sub gtd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gtd.TextChanged
        gtd.MaxLength = 3
    End Sub

    Private Sub hta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hta.TextChanged
        hta.MaxLength = 3
    End Sub

    Private Sub htb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htb.TextChanged
        htb.MaxLength = 3
    End Sub

    Private Sub htc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htc.TextChanged
        htc.MaxLength = 3
    End Sub

    Private Sub htd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles htd.TextChanged
        htd.MaxLength = 3
    End Sub

    Private Sub rta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rta.TextChanged
        rta.MaxLength = 3
    End Sub

    Private Sub rtb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtb.TextChanged
        rtb.MaxLength = 3
    End Sub

    Private Sub rtc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtc.TextChanged
        rtc.MaxLength = 3
    End Sub

    Private Sub rtd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtd.TextChanged
        rtd.MaxLength = 3
    End Sub

    Private Sub sta_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sta.TextChanged
        sta.MaxLength = 3
    End Sub

    Private Sub stb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stb.TextChanged
        stb.MaxLength = 3
    End Sub

    Private Sub stc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stc.TextChanged
        stc.MaxLength = 3
    End Sub

    Private Sub std_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles std.TextChanged
        std.MaxLength = 3
    End Sub

    Private Sub ata_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ata.TextChanged
        ata.MaxLength = 3
    End Sub

    Private Sub atb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atb.TextChanged
        atb.MaxLength = 3
    End Sub

    Private Sub atc_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atc.TextChanged
        atc.MaxLength = 3
    End Sub

    Private Sub atd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles atd.TextChanged
        atd.MaxLength = 3
    End Sub

    Private Sub ButtoSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtoSAVE.Click

        ' All 60 score boxes are made visible before saving: the 44 lettered ones, q1 to q4 and
        ' Tex1 to Tex12.
        mta.Visible = True
        eta.Visible = True
        kta.Visible = True
        cta.Visible = True
        bta.Visible = True
        pta.Visible = True
        gta.Visible = True
        hta.Visible = True
        rta.Visible = True
        sta.Visible = True
        ata.Visible = True
        q1.Visible = True
        mtb.Visible = True
        etb.Visible = True
        ktb.Visible = True
        ctb.Visible = True
        btb.Visible = True
        ptb.Visible = True
        gtb.Visible = True
        htb.Visible = True
        rtb.Visible = True
        stb.Visible = True
        atb.Visible = True
        q2.Visible = True
        mtc.Visible = True
        etc.Visible = True
        ktc.Visible = True
        ctc.Visible = True
        btc.Visible = True
        ptc.Visible = True
        gtc.Visible = True
        htc.Visible = True
        rtc.Visible = True
        stc.Visible = True
        atc.Visible = True
        q3.Visible = True
        mtd.Visible = True
        etd.Visible = True
        ktd.Visible = True
        ctd.Visible = True
        btd.Visible = True
        ptd.Visible = True
        gtd.Visible = True
        htd.Visible = True
        rtd.Visible = True
        std.Visible = True
        atd.Visible = True
        q4.Visible = True
        Tex1.Visible = True
        Tex2.Visible = True
        Tex3.Visible = True
        Tex4.Visible = True
        Tex5.Visible = True
        Tex6.Visible = True
        Tex7.Visible = True
        Tex8.Visible = True
        Tex9.Visible = True
        Tex10.Visible = True
        Tex11.Visible = True
        Tex12.Visible = True

        ' Each blank box becomes "0" before the commit below, so any of these boxes bound to the
        ' "school" list passes "0" rather than an empty string into the row.
        If mta.Text = "" Then mta.Text = "0"
        If mtb.Text = "" Then mtb.Text = "0"
        If mtc.Text = "" Then mtc.Text = "0"
        If mtd.Text = "" Then mtd.Text = "0"
        If eta.Text = "" Then eta.Text = "0"
        If etb.Text = "" Then etb.Text = "0"
        If etc.Text = "" Then etc.Text = "0"
        If etd.Text = "" Then etd.Text = "0"
        If kta.Text = "" Then kta.Text = "0"
        If ktb.Text = "" Then ktb.Text = "0"
        If ktc.Text = "" Then ktc.Text = "0"
        If ktd.Text = "" Then ktd.Text = "0"
        If cta.Text = "" Then cta.Text = "0"
        If ctb.Text = "" Then ctb.Text = "0"
        If ctc.Text = "" Then ctc.Text = "0"
        If ctd.Text = "" Then ctd.Text = "0"
        If bta.Text = "" Then bta.Text = "0"
        If btb.Text = "" Then btb.Text = "0"
        If btc.Text = "" Then btc.Text = "0"
        If btd.Text = "" Then btd.Text = "0"
        If pta.Text = "" Then pta.Text = "0"
        If ptb.Text = "" Then ptb.Text = "0"
        If ptc.Text = "" Then ptc.Text = "0"
        If ptd.Text = "" Then ptd.Text = "0"
        If gta.Text = "" Then gta.Text = "0"
        If gtb.Text = "" Then gtb.Text = "0"
        If gtc.Text = "" Then gtc.Text = "0"
        If gtd.Text = "" Then gtd.Text = "0"
        If hta.Text = "" Then hta.Text = "0"
        If htb.Text = "" Then htb.Text = "0"
        If htc.Text = "" Then htc.Text = "0"
        If htd.Text = "" Then htd.Text = "0"
        If rta.Text = "" Then rta.Text = "0"
        If rtb.Text = "" Then rtb.Text = "0"
        If rtc.Text = "" Then rtc.Text = "0"
        If rtd.Text = "" Then rtd.Text = "0"
        If sta.Text = "" Then sta.Text = "0"
        If stb.Text = "" Then stb.Text = "0"
        If stc.Text = "" Then stc.Text = "0"
        If std.Text = "" Then std.Text = "0"
        If ata.Text = "" Then ata.Text = "0"
        If atb.Text = "" Then atb.Text = "0"
        If atc.Text = "" Then atc.Text = "0"
        If atd.Text = "" Then atd.Text = "0"

        ' q1 to q4 and Tex1 to Tex12 get the same blank-to-"0" rule as the lettered boxes.
        If q1.Text = "" Then q1.Text = "0"
        If q2.Text = "" Then q2.Text = "0"
        If q3.Text = "" Then q3.Text = "0"
        If q4.Text = "" Then q4.Text = "0"

        If Tex1.Text = "" Then Tex1.Text = "0"
        If Tex2.Text = "" Then Tex2.Text = "0"
        If Tex3.Text = "" Then Tex3.Text = "0"
        If Tex4.Text = "" Then Tex4.Text = "0"
        If Tex5.Text = "" Then Tex5.Text = "0"
        If Tex6.Text = "" Then Tex6.Text = "0"
        If Tex7.Text = "" Then Tex7.Text = "0"
        If Tex8.Text = "" Then Tex8.Text = "0"
        If Tex9.Text = "" Then Tex9.Text = "0"
        If Tex10.Text = "" Then Tex10.Text = "0"
        If Tex11.Text = "" Then Tex11.Text = "0"
        If Tex12.Text = "" Then Tex12.Text = "0"
        Try
            ' EndCurrentEdit pushes the values pending in bound controls into the current "school"
            ' row of dsPupil. Without it, SavePup would get the row as it stood before these
            ' edits.
            Me.BindingContext(dsPupil, "school").EndCurrentEdit()

            ' SavePup receives the whole dataset, and any exception it raises is caught below with
            ' the form left open.
            SchoolData.schoolData.DataModule.SavePup(dsPupil)


        Catch ex As Exception
            ' Any failure in the commit or save lands here and shows this message followed by the
            ' actual error. The form stays open so the edits are kept.
            MsgBox("Data not saved,admission number in use, allocate the admission number that is in use a larger value and change it later then retry" & vbCrLf & ex.Message)
            Exit Sub
        End Try
        ' The form closes and the main list reloads only after the save succeeded.
        Me.Close()
        ' Me.Close does not end this handler, so LoadData still runs after the form has closed.
        MainForm.LoadData()

    End Sub
    ''' <summary>
    ''' This handler neither commits the current edit nor calls SavePup; it only closes the form.
    ''' </summary>
    Private Sub Butclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butclose.Click


        Me.Close()

    End Sub

    ''' <summary>
    ''' Choosing an entry resets mform's caption to the combo text alone. The six radio buttons are
    ''' cleared and enabled so one of them can append its text again.
    ''' </summary>
    Private Sub ComboB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboB1.SelectedIndexChanged
        Tfro.Text = ComboB1.Text
        mform.Text = ComboB1.Text

        ' Unchecking raises each radio button's CheckedChanged, but those handlers act only when
        ' Checked is True, so mform keeps the plain combo text.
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
    End Sub

    ''' <summary>
    ''' Builds mform's text as the combo text followed by this button's text: ComboB1 "4" and a
    ''' button text "B" give "4B". The other five handlers do the same for their own buttons.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton1.Text
        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton2.Text
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton3.Text
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton4.Text
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton5.Text
        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            mform.Text = ComboB1.Text + RadioButton6.Text
        End If
    End Sub

    ''' <summary>
    ''' Ticking rescales and unticking restores. The two branches share state only through Ljg and
    ''' convertedBox7, and RescaleFailed makes this handler run again while it is still running.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged


        If CheckBox7.Checked = True Then
            Me.Label1.Text = CheckBox7.Text
            ' TextBox1 should hold a whole number here. If it does not, Label6 is left as it was
            ' and the rescale below reports the problem.
            Try
                frmMain.Label6.Text = CInt(Me.TextBox1.Text)
            Catch ex As InvalidCastException
            Catch ex As OverflowException
            End Try


            ' Each of the five checks below stands alone, so every checked radio button on frmMain
            ' rescales its own box. Ljg and convertedBox7 end up describing the last box handled.
            If frmMain.RadioButton1.Checked = True Then

                Try

                    ' Ljg takes the raw text before any conversion, because the box is overwritten
                    ' below and the untick branch needs the original value.
                    Ljg.Text = gta.Text
                    ' Converting blank or non-numeric text to Integer throws InvalidCastException.
                    ' That goes to the Catch and leaves the box unchanged, since the box is only
                    ' written after all three conversions succeed.
                    Dim score As Integer = Me.gta.Text()
                    ' A TextBox1 of 0 does not throw here; the division then gives NaN or
                    ' Infinity, and converting that to Integer throws OverflowException. Label2's
                    ' text is the target maximum, and non-numeric text there also ends in the
                    ' Catch.
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    ' Rescales from maximum outOf to maximum target. "/" divides as floating point, and
                    ' assigning to Integer rounds to nearest, with halves going to the even
                    ' number. For example, 37 out of 50 on a 100 scale is 74, and 7 out of 60 is
                    ' 11.67, which becomes 12.
                    Dim scaled As Integer = score / outOf * target
                    gta.Text = scaled
                    ' convertedBox7 is set only after the new value is written, so a rescale that
                    ' failed never marks this box for restoring.
                    convertedBox7 = gta
                    ' A nonzero raw score that rounds to 0 is shown as 1. For example, 1 out of
                    ' 300 on a 100 scale is 0.33, which rounds to 0 and becomes "1". A raw 0 stays
                    ' 0.
                    If gta.Text = "0" Then
                        If CInt(Ljg.Text) > 0 Then gta.Text = "1"
                    End If


                Catch ex As Exception
                    ' RescaleFailed unticks CheckBox7, which runs this handler again down its
                    ' untick branch. Exit Sub then stops this outer call before it reaches the
                    ' remaining checks and runs the untick branch a second time.
                    RescaleFailed(ex, CheckBox7)
                    Exit Sub
                End Try

            End If

            If frmMain.RadioButton2.Checked = True Then

                Try

                    ' Same steps as the gta branch, applied to gtb when frmMain.RadioButton2 is
                    ' checked.
                    Ljg.Text = Me.gtb.Text
                    Dim score As Integer = Me.gtb.Text()
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    ' Halves round to the even number here too: 1 out of 8 on a 100 scale is 12.5,
                    ' which becomes 12.
                    Dim scaled As Integer = score / outOf * target
                    Me.gtb.Text = scaled
                    convertedBox7 = gtb
                    If gtb.Text = "0" Then
                        If CInt(Ljg.Text) > 0 Then gtb.Text = "1"
                    End If


                Catch ex As Exception
                    RescaleFailed(ex, CheckBox7)
                    Exit Sub
                End Try

            End If

            ' Same steps again, applied to gtc when frmMain.RadioButton3 is checked.
            If frmMain.RadioButton3.Checked = True Then

                Try

                    Ljg.Text = Me.gtc.Text
                    Dim score As Integer = Me.gtc.Text()
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = score / outOf * target
                    Me.gtc.Text = scaled
                    convertedBox7 = gtc
                    If gtc.Text = "0" Then
                        If CInt(Ljg.Text) > 0 Then gtc.Text = "1"
                    End If

                Catch ex As Exception
                    RescaleFailed(ex, CheckBox7)
                    Exit Sub
                End Try

            End If

            ' Same steps again, applied to gtd when frmMain.RadioButton4 is checked.
            If frmMain.RadioButton4.Checked = True Then

                Try

                    Ljg.Text = Me.gtd.Text
                    Dim score As Integer = Me.gtd.Text()
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = score / outOf * target
                    Me.gtd.Text = scaled
                    convertedBox7 = gtd
                    If gtd.Text = "0" Then
                        If CInt(Ljg.Text) > 0 Then gtd.Text = "1"
                    End If

                Catch ex As Exception
                    RescaleFailed(ex, CheckBox7)
                    Exit Sub
                End Try

            End If

            ' RadioButton12 selects Tex7 rather than one of the g boxes, and the same rescale and
            ' zero rule apply.
            If frmMain.RadioButton12.Checked = True Then

                Try

                    Ljg.Text = Tex7.Text
                    Dim score As Integer = Me.Tex7.Text()
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = score / outOf * target
                    Me.Tex7.Text = scaled
                    convertedBox7 = Tex7
                    If Tex7.Text = "0" Then
                        If CInt(Ljg.Text) > 0 Then Tex7.Text = "1"
                    End If

                Catch ex As Exception
                    RescaleFailed(ex, CheckBox7)
                    Exit Sub
                End Try

            End If


        End If


        ' Unticking puts back the value saved in Ljg into the box that ticking rescaled. When no
        ' box was rescaled, none is changed.
        If CheckBox7.Checked = False Then
            ' Boxes are compared by reference, so only the box convertedBox7 points to is written.
            ' CInt turns the saved text back into a whole number, so a raw "07" comes back as "7".
            If convertedBox7 Is gta Then gta.Text = CInt(Ljg.Text)
            If convertedBox7 Is gtb Then gtb.Text = CInt(Ljg.Text)
            If convertedBox7 Is gtc Then gtc.Text = CInt(Ljg.Text)
            If convertedBox7 Is gtd Then gtd.Text = CInt(Ljg.Text)

            If convertedBox7 Is Tex7 Then Tex7.Text = CInt(Ljg.Text)

            ' Clearing convertedBox7 means a later untick, with no successful rescale in between,
            ' writes nothing.
            convertedBox7 = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Tells why a score could not be rescaled and unticks its box, which leaves the score as it was.
    ''' </summary>
    Private Sub RescaleFailed(ByVal ex As Exception, ByVal box As CheckBox)
        ' ex.Message carries the text of whatever exception the rescale Try caught.
        MsgBox("Score not rescaled: " & ex.Message)
        ' Setting Checked to False raises CheckedChanged, so CheckBox7's untick branch runs inside
        ' this call before it returns.
        box.Checked = False
    End Sub
End Class
