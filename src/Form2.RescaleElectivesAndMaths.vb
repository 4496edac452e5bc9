Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' The box that each of CheckBox11, CheckBox12 and CheckBox1 rescaled, so unticking puts the
    ' mark back into that same box.
    Private convertedBox11 As System.Windows.Forms.Control
    Private convertedBox12 As System.Windows.Forms.Control
    ''' <summary>
    ''' All three variables start as Nothing. Each is set inside a Try only after its field has been
    ''' rewritten, and it is reset to Nothing on every untick.
    ''' </summary>
    Private convertedBox1 As System.Windows.Forms.Control

    ''' <summary>
    ''' Ticking rescales the selected term's field from the maximum in TextBox1 to the one in
    ''' Label2, and unticking writes back the saved original. The term checks are separate Ifs, and
    ''' Lar holds one value, so it can carry the original of only one term between tick and untick.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged

        ' The handler runs on both tick and untick. Label1 takes the ticked box's caption before
        ' any rescale, so the caption changes even when the rescale then fails.
        If CheckBox11.Checked = True Then
            Label1.Text = CheckBox11.Text
            ' An empty or non-numeric TextBox1 leaves Label6 as it was, and the rescale below
            ' reports it.
            Try
                ' The implicit conversion rounds a decimal maximum half to even, so 40.5 shows as
                ' 40 and 41.5 as 42. outOf below is converted the same way, so Label6 and the
                ' arithmetic agree.
                frmMain.Label6.Text = CInt(Me.TextBox1.Text)
            Catch ex As Exception
            End Try
            ' Each term is tested by its own If, not ElseIf, so which branches run depends only on
            ' which of frmMain's radio buttons are checked at the moment of the tick.
            If frmMain.RadioButton1.Checked = True Then
                Try
                    ' The original is saved before any parsing. If a later conversion throws, the
                    ' Catch reports it and unticks the box, and the field keeps its text.
                    Me.Lar.Text = ata.Text
                    ' A decimal in the field is rounded in the same way, so 12.5 enters the
                    ' arithmetic as 12. A blank or non-numeric field throws here.
                    Dim obtained As Integer = Me.ata.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    ' When target equals the maximum in TextBox1, the field is rewritten with its
                    ' own value, so 30 of 50 scaled to 50 stays 30.
                    Dim target As Integer = Me.Label2.Text
                    ' Dividing with / gives a Double, and assigning it to an Integer rounds to
                    ' nearest with ties to even. For example, 7 of 20 rescaled to 10 is 3.5 and is
                    ' stored as 4, while 5 of 20 rescaled to 10 is 2.5 and is stored as 2. A zero
                    ' TextBox1 makes the quotient infinite or NaN, so the conversion throws and
                    ' the field keeps its value.
                    Dim scaled As Integer = obtained / outOf * target
                    ' A quotient beyond Integer range makes the conversion just above throw before
                    ' this write, so the field is never partly updated and the Catch handles it
                    ' like a zero divisor.
                    Me.ata.Text = scaled
                    ' convertedBox11 is assigned only after the write succeeds, so a branch that
                    ' throws never marks its field for restoring.
                    convertedBox11 = ata
                    ' Text is compared with "0" right after an Integer was written to it, so it
                    ' reads exactly "0" here. For example, 1 of 40 rescaled to 10 is 0.25 and is
                    ' stored as 0, then raised to 1 because the saved original is above zero. A
                    ' zero or negative original stays as computed.
                    If Me.ata.Text = "0" Then
                        If CInt(Me.Lar.Text) > 0 Then
                            Me.ata.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' After a failure, Lar still holds the raw text copied from the field, even
                    ' when it is not a number. This branch did not set convertedBox11, so the
                    ' untick does not parse that text.
                    RescaleFailed(ex, CheckBox11)
                End Try

            End If
            ' The second term uses the same steps on atb.
            If frmMain.RadioButton2.Checked = True Then
                Try
                    Me.Lar.Text = atb.Text
                    Dim obtained As Integer = Me.atb.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.atb.Text = scaled
                    convertedBox11 = atb
                    If Me.atb.Text = "0" Then
                        If CInt(Me.Lar.Text) > 0 Then
                            Me.atb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox11)
                End Try

            End If
            If frmMain.RadioButton3.Checked = True Then
                Try
                    Me.Lar.Text = Me.atc.Text
                    Dim obtained As Integer = Me.atc.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.atc.Text = scaled
                    convertedBox11 = atc
                    If Me.atc.Text = "0" Then
                        If CInt(Me.Lar.Text) > 0 Then
                            Me.atc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox11)
                End Try


            End If
            If frmMain.RadioButton4.Checked = True Then
                Try
                    Me.Lar.Text = Me.atd.Text
                    Dim obtained As Integer = Me.atd.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.atd.Text = scaled
                    convertedBox11 = atd
                    If Me.atd.Text = "0" Then
                        If CInt(Me.Lar.Text) > 0 Then
                            Me.atd.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox11)
                End Try

            End If
            ' RadioButton12 pairs with Tex11, the fifth field of this option.
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Me.Lar.Text = Me.Tex11.Text
                    Dim obtained As Integer = Me.Tex11.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.Tex11.Text = scaled
                    convertedBox11 = Tex11
                    If Me.Tex11.Text = "0" Then
                        If CInt(Me.Lar.Text) > 0 Then
                            Me.Tex11.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox11)
                End Try


            End If
        End If

        ' Checked is tested again instead of using Else, so if the box ended up unticked during
        ' the tick path above, this restore block also runs in the same call.
        If CheckBox11.Checked = False Then

            ' The saved original is written back instead of the arithmetic being reversed, which
            ' would drift. For example, 7 of 20 rescaled to 10 is stored as 4, and 4 of 10
            ' rescaled back to 20 gives 8, not 7.
            If convertedBox11 Is ata Then
                ' This writes into the field rescaled at ticking, whichever term is selected now.
                ' Lar holds a number there, since its conversion succeeded.
                Me.ata.Text = CInt(Me.Lar.Text)

            End If
            ' CInt rewrites the original in whole-number form, so an original of 7.5 comes back as
            ' 8, not as the text it had before the tick.
            If convertedBox11 Is atb Then
                Me.atb.Text = CInt(Me.Lar.Text)

            End If
            If convertedBox11 Is atc Then
                Me.atc.Text = CInt(Me.Lar.Text)

            End If
            If convertedBox11 Is atd Then
                Me.atd.Text = CInt(Me.Lar.Text)

            End If
            ' When convertedBox11 is Nothing, none of these Ifs matches and no field changes. This
            ' happens after a tick in which every branch failed or no term was checked.
            If convertedBox11 Is Tex11 Then
                Me.Tex11.Text = CInt(Me.Lar.Text)

            End If

            ' Clearing the variable means a later untick without a new successful tick writes
            ' nothing, and the next tick starts with no field marked.
            convertedBox11 = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Same steps as CheckBox11_CheckedChanged, applied to q1 to q4 and Tex12 with Laco as the
    ''' saved copy.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged

        ' Laco and convertedBox12 are separate from CheckBox11's Lar and convertedBox11, so this
        ' box can be ticked while CheckBox11 is ticked without losing that box's saved original.
        If CheckBox12.Checked = True Then
            Label1.Text = CheckBox12.Text
            Try
                ' TextBox1 and Label2 are shared by every rescaling handler, so each box uses the
                ' maximums in force at its own tick. Changing TextBox1 between ticks rescales
                ' later subjects from a different base.
                frmMain.Label6.Text = CInt(Me.TextBox1.Text)
            Catch ex As Exception
            End Try
            If frmMain.RadioButton1.Checked = True Then
                Try
                    Me.Laco.Text = q1.Text
                    Dim obtained As Integer = Me.q1.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    ' For example, 2 of 3 rescaled to 100 is 66.67 and is stored as 67, while 1 of
                    ' 3 is 33.33 and is stored as 33.
                    Dim scaled As Integer = obtained / outOf * target
                    Me.q1.Text = scaled
                    convertedBox12 = q1
                    ' Negative originals keep their sign, so -3 of 6 rescaled to 10 is stored as
                    ' -5. A raw -1 of 300 scaled to 100 ends at 0, because the raise below applies
                    ' only to originals above zero.
                    If Me.q1.Text = "0" Then
                        If CInt(Me.Laco.Text) > 0 Then
                            Me.q1.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox12)
                End Try

            End If
            If frmMain.RadioButton2.Checked = True Then
                Try
                    Me.Laco.Text = q2.Text
                    Dim obtained As Integer = Me.q2.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.q2.Text = scaled
                    convertedBox12 = q2
                    If Me.q2.Text = "0" Then
                        If CInt(Me.Laco.Text) > 0 Then
                            Me.q2.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox12)
                End Try


            End If
            If frmMain.RadioButton3.Checked = True Then
                Try
                    Me.Laco.Text = Me.q3.Text
                    Dim obtained As Integer = Me.q3.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.q3.Text = scaled
                    convertedBox12 = q3
                    If Me.q3.Text = "0" Then
                        If CInt(Me.Laco.Text) > 0 Then
                            Me.q3.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox12)
                End Try

            End If
            If frmMain.RadioButton4.Checked = True Then
                Try
                    Me.Laco.Text = q4.Text
                    Dim obtained As Integer = Me.q4.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.q4.Text = scaled
                    convertedBox12 = q4
                    If Me.q4.Text = "0" Then
                        If CInt(Me.Laco.Text) > 0 Then
                            Me.q4.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox12)
                End Try

            End If
            ' Tex12 is the field paired with RadioButton12 for this subject.
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Me.Laco.Text = Me.Tex12.Text
                    Dim obtained As Integer = Me.Tex12.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.Tex12.Text = scaled
                    convertedBox12 = Tex12
                    If Me.Tex12.Text = "0" Then
                        If CInt(Me.Laco.Text) > 0 Then
                            Me.Tex12.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox12)
                End Try


            End If
        End If

        ' Any edit typed into the rescaled field while the box was ticked is overwritten here by
        ' the original held in Laco.
        If CheckBox12.Checked = False Then

            If convertedBox12 Is q1 Then
                Me.q1.Text = CInt(Me.Laco.Text)

            End If
            If convertedBox12 Is q2 Then
                Me.q2.Text = CInt(Me.Laco.Text)

            End If
            If convertedBox12 Is q3 Then
                Me.q3.Text = CInt(Me.Laco.Text)

            End If
            If convertedBox12 Is q4 Then
                Me.q4.Text = CInt(Me.Laco.Text)

            End If
            If convertedBox12 Is Tex12 Then
                Me.Tex12.Text = CInt(Me.Laco.Text)

            End If

            ' Resetting the variable keeps a later untick from writing Laco's old value into q1 to
            ' q4 or Tex12 again.
            convertedBox12 = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Same steps as CheckBox11_CheckedChanged, applied to mta to mtd and Tex1 with Lm as the saved
    ''' copy.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckBox1 keeps its original in Lm. Its caption replaces whatever Label1 showed from an
        ' earlier tick of another box.
        If CheckBox1.Checked = True Then
            Label1.Text = CheckBox1.Text
            Try
                ' As in the other handlers, a failed conversion here is ignored, and Label6 keeps
                ' the value from the last tick that parsed.
                frmMain.Label6.Text = CInt(Me.TextBox1.Text)
            Catch ex As Exception
            End Try
            If frmMain.RadioButton1.Checked = True Then
                Try
                    Me.Lm.Text = Me.mta.Text
                    Dim obtained As Integer = Me.mta.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    ' The quotient is formed before multiplying. For example, 90 of 100 scaled to
                    ' 60 is 0.9 times 60, about 54 before rounding, and is stored as 54.
                    Dim scaled As Integer = obtained / outOf * target
                    Me.mta.Text = scaled
                    convertedBox1 = mta
                    If Me.mta.Text = "0" Then
                        If CInt(Me.Lm.Text) > 0 Then
                            Me.mta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' Only this term's branch is abandoned. Any later If whose radio button is
                    ' checked still runs its own Try.
                    RescaleFailed(ex, CheckBox1)
                End Try

            End If
            If frmMain.RadioButton2.Checked = True Then
                Try
                    Me.Lm.Text = Me.mtb.Text
                    Dim obtained As Integer = Me.mtb.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.mtb.Text = scaled
                    convertedBox1 = mtb
                    If Me.mtb.Text = "0" Then
                        If CInt(Me.Lm.Text) > 0 Then
                            Me.mtb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox1)
                End Try

            End If
            If frmMain.RadioButton3.Checked = True Then
                Try
                    Me.Lm.Text = Me.mtc.Text
                    Dim obtained As Integer = Me.mtc.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.mtc.Text = scaled
                    convertedBox1 = mtc
                    If Me.mtc.Text = "0" Then
                        If CInt(Me.Lm.Text) > 0 Then
                            Me.mtc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox1)
                End Try

            End If
            If frmMain.RadioButton4.Checked = True Then
                Try
                    Me.Lm.Text = Me.mtd.Text
                    Dim obtained As Integer = Me.mtd.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.mtd.Text = scaled
                    convertedBox1 = mtd
                    If Me.mtd.Text = "0" Then
                        If CInt(Me.Lm.Text) > 0 Then
                            Me.mtd.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox1)
                End Try

            End If
            ' RadioButton12 pairs with Tex1, the fifth field for this subject.
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Me.Lm.Text = Me.Tex1.Text
                    Dim obtained As Integer = Me.Tex1.Text
                    Dim outOf As Integer = Me.TextBox1.Text
                    Dim target As Integer = Me.Label2.Text
                    Dim scaled As Integer = obtained / outOf * target
                    Me.Tex1.Text = scaled
                    convertedBox1 = Tex1
                    If Me.Tex1.Text = "0" Then
                        If CInt(Me.Lm.Text) > 0 Then
                            Me.Tex1.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox1)
                End Try


            End If
        End If

        ' If the tick path left CheckBox1 unticked, this block runs within the same call and
        ' restores whatever field convertedBox1 already marks.
        If CheckBox1.Checked = False Then

            If convertedBox1 Is mta Then
                Me.mta.Text = CInt(Me.Lm.Text)

            End If
            If convertedBox1 Is mtb Then
                Me.mtb.Text = CInt(Me.Lm.Text)

            End If
            If convertedBox1 Is mtc Then
                Me.mtc.Text = CInt(Me.Lm.Text)

            End If
            If convertedBox1 Is mtd Then
                Me.mtd.Text = CInt(Me.Lm.Text)

            End If
            If convertedBox1 Is Tex1 Then
                ' Lm parses here because it was copied from a field whose own conversion succeeded
                ' in the same Try.
                Me.Tex1.Text = CInt(Me.Lm.Text)

            End If

            ' The next tick must succeed again before any mta to mtd or Tex1 field can be restored
            ' from Lm.
            convertedBox1 = Nothing
        End If

    End Sub

End Class
