' Rescales a mark when CheckBox2, CheckBox3 or CheckBox4 is ticked, and puts the original mark
' back when it is unticked. On a tick, a handler reads the out-of total from TextBox1 and the
' target from Label2. Which mark boxes it rescales depends on which of frmMain's RadioButton1 to
' RadioButton4 and RadioButton12 are checked. It saves each box's original text in Le, Lk or Lc,
' then overwrites the box with the scaled value. The fields convertedBox2 to convertedBox4 link
' each tick to the later untick, which restores from the saved label and then clears the field.
' Conversion failures are passed to RescaleFailed along with the handler's own check box.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' The box that each of CheckBox2 to CheckBox4 rescaled, so unticking puts the mark back
    ' into that same box.
    Private convertedBox2 As System.Windows.Forms.Control
    Private convertedBox3 As System.Windows.Forms.Control
    Private convertedBox4 As System.Windows.Forms.Control

    ''' <summary>
    ''' Runs on every change of CheckBox2, both ticks and unticks, including changes made from code,
    ''' so the tick branch and the untick branch below each test Checked for themselves.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged

        ' On a tick, each checked radio button on frmMain selects one box to rescale. The five
        ' blocks are separate Ifs, so if more than one is checked each runs in turn, and the last
        ' one to start decides what Le holds.
        If CheckBox2.Checked = True Then

            Label1.Text = CheckBox2.Text
            ' A blank or non-numeric out-of total leaves Label6 as it was, and the rescale below
            ' reports it. CInt also rounds a decimal total, e.g. "12.5" shows as 12.
            Try
                frmMain.Label6.Text = CInt(TextBox1.Text)
            Catch ex As Exception
            End Try

            ' RadioButton1 selects eta; the blocks for RadioButton2, 3, 4 and 12 repeat this one
            ' for etb, etc, etd and Tex2.
            If frmMain.RadioButton1.Checked = True Then
                Try
                    ' The original text is saved before any conversion so that unticking can
                    ' restore it. Le holds one value for the subject, not one per term, and
                    ' unticking restores it into the box rescaled here.
                    Le.Text = eta.Text
                    ' Each text converts to Integer with rounding, so a fractional mark or total
                    ' is rounded before scaling. A blank or non-numeric value throws, and the
                    ' Catch reports it and unticks the box, leaving the mark as it was.
                    Dim mark As Integer = eta.Text
                    ' TextBox1 and Label2 are read again in every block, so the total and target
                    ' in force at the moment of ticking are used; later edits to them do not
                    ' change a mark already rescaled.
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    ' / is floating-point division, so the ratio is not truncated. The Double
                    ' result rounds to the nearest integer, with halves going to the even number.
                    ' For example, mark 7 out of 20 scaled to 50 is 17.5, which becomes 18; mark 5
                    ' out of 20 scaled to 10 is 2.5, which becomes 2. An out-of total of 0 yields
                    ' Infinity or NaN, whose conversion throws and is reported below.
                    Dim scaled As Integer = mark / outOf * target
                    ' The Integer is written back as its plain decimal text, e.g. 18 becomes "18",
                    ' which is the form the "0" comparison below tests against.
                    eta.Text = scaled
                    ' Recorded only after the write succeeds, so a block that throws earlier does
                    ' not point convertedBox2 at its box, and the untick will not restore into it
                    ' from a Le whose text may not have converted.
                    convertedBox2 = eta

                    ' A positive mark never shows as zero after scaling: when rounding gives 0 but
                    ' the saved original is above 0, the box shows 1. For example, mark 1 out of
                    ' 100 scaled to 20 gives 0.2, which rounds to 0 and is lifted to 1. A mark of
                    ' 0 or below keeps its scaled value.
                    If eta.Text = "0" Then
                        ' Le still holds the original text, which already converted once above, so
                        ' this CInt does not fail on it.
                        If CInt(Le.Text) > 0 Then
                            eta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' Every failure in the block lands here, whether from the mark, the total, the
                    ' target, a zero total or a result beyond the Integer range. For example, mark
                    ' 2000000 out of 1 scaled to 2000 overflows. Le has already been overwritten
                    ' by then.
                    RescaleFailed(ex, CheckBox2)
                End Try
            End If


            If frmMain.RadioButton2.Checked = True Then
                Try
                    Le.Text = etb.Text
                    Dim mark As Integer = etb.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    ' Same scaling as for eta, e.g. mark 15 out of 20 scaled to 100 gives 0.75
                    ' times 100, which is 75.
                    Dim scaled As Integer = mark / outOf * target
                    etb.Text = scaled
                    convertedBox2 = etb

                    If etb.Text = "0" Then
                        If CInt(Le.Text) > 0 Then
                            etb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox2)
                End Try
            End If

            ' Identical to the eta block except for the box. A change to the scaling rule must be
            ' repeated in all fifteen such blocks across the three handlers.
            If frmMain.RadioButton3.Checked = True Then
                Try
                    Le.Text = etc.Text
                    Dim mark As Integer = etc.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    etc.Text = scaled
                    convertedBox2 = etc

                    If etc.Text = "0" Then
                        If CInt(Le.Text) > 0 Then
                            etc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox2)
                End Try

            End If


            If frmMain.RadioButton4.Checked = True Then
                Try
                    Le.Text = etd.Text
                    Dim mark As Integer = etd.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    etd.Text = scaled
                    convertedBox2 = etd

                    If etd.Text = "0" Then
                        If CInt(Le.Text) > 0 Then
                            etd.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox2)
                End Try
            End If
            ' RadioButton12 selects Tex2, which is handled exactly like eta to etd.
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Le.Text = Tex2.Text
                    Dim mark As Integer = Tex2.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    Tex2.Text = scaled
                    convertedBox2 = Tex2

                    If Tex2.Text = "0" Then
                        If CInt(Le.Text) > 0 Then
                            Tex2.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox2)
                End Try
            End If
        End If


        ' Unticking restores Le into the box rescaled at ticking, for which Le holds a number. A
        ' fractional original comes back rounded.
        If CheckBox2.Checked = False Then
            ' Is compares references, so only the one box recorded at ticking is written. If no
            ' box was recorded, nothing changes.
            If convertedBox2 Is eta Then
                eta.Text = CInt(Le.Text)
            End If
            If convertedBox2 Is etb Then
                etb.Text = CInt(Le.Text)
            End If
            If convertedBox2 Is etc Then
                etc.Text = CInt(Le.Text)
            End If
            If convertedBox2 Is etd Then
                etd.Text = CInt(Le.Text)
            End If
            If convertedBox2 Is Tex2 Then
                Tex2.Text = CInt(Le.Text)
            End If
            ' Cleared so that a later untick cannot restore Le into this box again without a fresh
            ' rescale in between.
            convertedBox2 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the CheckBox2 handler, with kta to ktd and Tex3 as the boxes, Lk as the saved
    ''' original and convertedBox3 as the record.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then

            Label1.Text = CheckBox3.Text
            Try
                ' Runs before any radio button is tested, so Label6 is updated even when no box
                ' ends up rescaled.
                frmMain.Label6.Text = CInt(TextBox1.Text)
            Catch ex As Exception
            End Try

            If frmMain.RadioButton1.Checked = True Then
                Try
                    ' Lk holds one saved value for the subject, not one per term, so the restore
                    ' goes to the box rescaled at ticking.
                    Lk.Text = kta.Text
                    Dim mark As Integer = kta.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    kta.Text = scaled
                    convertedBox3 = kta

                    ' A zero result is lifted to 1 only when the original saved in Lk is above 0.
                    ' For example, mark 1 out of 60 scaled to 25 gives about 0.42, which rounds to
                    ' 0 and shows 1.
                    If kta.Text = "0" Then
                        If CInt(Lk.Text) > 0 Then
                            kta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' Lk has already taken kta's text by this point, so even a failed tick
                    ' replaces whatever Lk held before.
                    RescaleFailed(ex, CheckBox3)
                End Try
            End If


            If frmMain.RadioButton2.Checked = True Then
                Try
                    Lk.Text = ktb.Text
                    Dim mark As Integer = ktb.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ktb.Text = scaled
                    convertedBox3 = ktb

                    If ktb.Text = "0" Then
                        If CInt(Lk.Text) > 0 Then
                            ktb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox3)
                End Try
            End If

            If frmMain.RadioButton3.Checked = True Then
                Try
                    Lk.Text = ktc.Text
                    Dim mark As Integer = ktc.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ktc.Text = scaled
                    convertedBox3 = ktc

                    If ktc.Text = "0" Then
                        If CInt(Lk.Text) > 0 Then
                            ktc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox3)
                End Try

            End If


            ' ktd, like ktb and ktc above, follows the kta block line for line.
            If frmMain.RadioButton4.Checked = True Then
                Try
                    Lk.Text = ktd.Text
                    Dim mark As Integer = ktd.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ktd.Text = scaled
                    convertedBox3 = ktd

                    If ktd.Text = "0" Then
                        If CInt(Lk.Text) > 0 Then
                            ktd.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox3)
                End Try
            End If
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Lk.Text = Tex3.Text
                    Dim mark As Integer = Tex3.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    Tex3.Text = scaled
                    convertedBox3 = Tex3

                    If Tex3.Text = "0" Then
                        If CInt(Lk.Text) > 0 Then
                            Tex3.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox3)
                End Try
            End If
        End If


        ' Lk holds a number from the tick that rescaled the box restored here.
        If CheckBox3.Checked = False Then
            ' Only the box named in convertedBox3 is restored. CInt rounds a saved decimal, e.g.
            ' "7.5" comes back as 8.
            If convertedBox3 Is kta Then
                kta.Text = CInt(Lk.Text)
            End If
            If convertedBox3 Is ktb Then
                ktb.Text = CInt(Lk.Text)
            End If
            If convertedBox3 Is ktc Then
                ktc.Text = CInt(Lk.Text)
            End If
            If convertedBox3 Is ktd Then
                ktd.Text = CInt(Lk.Text)
            End If
            If convertedBox3 Is Tex3 Then
                Tex3.Text = CInt(Lk.Text)
            End If
            ' Reset after the restore so that each tick pairs with at most one restore.
            convertedBox3 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Same flow again for cta to ctd and Tex4, saving into Lc and recording the rescaled box in
    ''' convertedBox4.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then

            Label1.Text = CheckBox4.Text
            Try
                frmMain.Label6.Text = CInt(TextBox1.Text)
            Catch ex As Exception
            End Try

            ' As in the other handlers, each checked radio button runs its own block, so Lc ends
            ' with the text of the last box whose block started.
            If frmMain.RadioButton1.Checked = True Then
                Try
                    ' Lc holds one saved value for the subject, not one per term, so the restore
                    ' goes to the box rescaled at ticking.
                    Lc.Text = cta.Text
                    Dim mark As Integer = cta.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    cta.Text = scaled
                    convertedBox4 = cta

                    ' For example, mark 3 out of 100 scaled to 10 gives 0.3, which rounds to 0;
                    ' since Lc holds 3, the box shows 1.
                    If cta.Text = "0" Then
                        If CInt(Lc.Text) > 0 Then
                            cta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' cta keeps its original text when the failure came before the write above,
                    ' since nothing after that write can throw.
                    RescaleFailed(ex, CheckBox4)
                End Try
            End If


            If frmMain.RadioButton2.Checked = True Then
                Try
                    Lc.Text = ctb.Text
                    Dim mark As Integer = ctb.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ctb.Text = scaled
                    convertedBox4 = ctb

                    If ctb.Text = "0" Then
                        If CInt(Lc.Text) > 0 Then
                            ctb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox4)
                End Try
            End If

            If frmMain.RadioButton3.Checked = True Then
                Try
                    Lc.Text = ctc.Text
                    Dim mark As Integer = ctc.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ctc.Text = scaled
                    convertedBox4 = ctc

                    If ctc.Text = "0" Then
                        If CInt(Lc.Text) > 0 Then
                            ctc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox4)
                End Try

            End If

            If frmMain.RadioButton4.Checked = True Then
                Try
                    Lc.Text = ctd.Text
                    Dim mark As Integer = ctd.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    ctd.Text = scaled
                    convertedBox4 = ctd

                    If ctd.Text = "0" Then
                        If CInt(Lc.Text) > 0 Then
                            ctd.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox4)
                End Try
            End If
            ' Tex4 is the fifth box, chosen by RadioButton12 just as Tex2 and Tex3 are in the
            ' other handlers.
            If frmMain.RadioButton12.Checked = True Then
                Try
                    Lc.Text = Tex4.Text
                    Dim mark As Integer = Tex4.Text
                    Dim outOf As Integer = TextBox1.Text
                    Dim target As Integer = Label2.Text

                    Dim scaled As Integer = mark / outOf * target
                    Tex4.Text = scaled
                    convertedBox4 = Tex4

                    If Tex4.Text = "0" Then
                        If CInt(Lc.Text) > 0 Then
                            Tex4.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    RescaleFailed(ex, CheckBox4)
                End Try

            End If
        End If


        ' Lc holds a number from the tick that rescaled the box restored here.
        If CheckBox4.Checked = False Then
            ' Restores the rounded original from Lc into the box recorded at ticking; a box
            ' rescaled under another radio button is left as it is.
            If convertedBox4 Is cta Then
                cta.Text = CInt(Lc.Text)
            End If
            If convertedBox4 Is ctb Then
                ctb.Text = CInt(Lc.Text)
            End If
            If convertedBox4 Is ctc Then
                ctc.Text = CInt(Lc.Text)
            End If
            If convertedBox4 Is ctd Then
                ctd.Text = CInt(Lc.Text)
            End If
            If convertedBox4 Is Tex4 Then
                Tex4.Text = CInt(Lc.Text)
            End If
            ' Cleared so the next untick writes nothing unless a new tick has recorded a box.
            convertedBox4 = Nothing
        End If
    End Sub
End Class
