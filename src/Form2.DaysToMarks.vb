' Turns day counts in a row of boxes into marks out of the number in Label2 when CheckBox8,
' CheckBox9 or CheckBox10 is ticked, and writes the original days back when it is unticked. Each
' checkbox owns one row of boxes (hta to htd and Tex8, rta to rtd and Tex9, sta to std and Tex10)
' and one label (Lh, Lr, Ls) that keeps the days from before conversion. The converted box depends
' on which of frmMain's RadioButton1 to RadioButton4 or RadioButton12 is checked. The convertedBox
' fields remember that box, so the untick path restores it even if the selected radio button has
' changed since. Every parse or overflow failure goes through DaysNotConverted, which shows a
' message and unticks the box, and this runs the same handler again on its restore path.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ' The box that each of CheckBox8 to CheckBox10 converted, so unticking puts the days back
    ' into that same box.
    Private convertedBox8 As System.Windows.Forms.Control
    Private convertedBox9 As System.Windows.Forms.Control
    Private convertedBox10 As System.Windows.Forms.Control

    ''' <summary>
    ''' Runs on every change of CheckBox8, whether the user ticks it or DaysNotConverted unticks it.
    ''' The first block converts on tick and the last block restores on untick. Both can run in one
    ''' call when a failure unticks the box partway through.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            ' Label1 is shared by all three handlers, so it shows the caption of the box ticked
            ' most recently. It is not cleared on untick.
            Label1.Text = CheckBox8.Text

            ' mark is shared by the term blocks below, and each block assigns it before reading
            ' it.
            Dim mark As Integer
            ' If TextBox1 does not hold a number, the box is unticked again before any term is
            ' changed.
            Try
                ' The Integer is turned back into text, so a total typed as " 180" shows on
                ' frmMain as "180". If the parse fails, Label6 keeps its previous value.
                frmMain.Label6.Text = CInt(TextBox1.Text) 'Total School Days
            Catch ex As Exception
                DaysNotConverted("Total school days must be a number.", CheckBox8)
                ' By now DaysNotConverted has unticked the box, and a nested call of this handler
                ' has already run the restore block. Leaving here skips both the term blocks and
                ' this call's own restore block.
                Exit Sub
            End Try
            ' Each term block tests its own radio button on its own. Lh is overwritten by every
            ' block that runs, so it holds the days of the last box converted.
            If frmMain.RadioButton1.Checked Then
                Try
                    ' Lh is saved before any parsing. If a CInt below fails, Lh holds the text,
                    ' but convertedBox8 stays Nothing, so nothing is written back on untick.
                    Lh.Text = hta.Text
                    Dim days = CInt(hta.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    ' "/" divides as Double, and storing into the Integer rounds to the nearest
                    ' whole number, with halves going to the even one. With max 10: 45 of 90 days
                    ' gives 5.0, stored as 5; 27 of 180 gives 1.5, stored as 2; 9 of 180 gives
                    ' 0.5, stored as 0. If the total is 0 days, the result is Infinity or NaN,
                    ' which overflows the Integer. The Catch then tells the user and unticks the box,
                    ' which still holds its day count.
                    mark = days / totalDays * maxnumber
                    ' The box is written only after days, total and max have all parsed and the
                    ' mark fits an Integer. So any failure above leaves the days in the box.
                    hta.Text = mark
                    ' Set only after the box really holds a mark. The untick path relies on this
                    ' field, not on the radio buttons.
                    convertedBox8 = hta
                    ' A nonzero day count never shows as a zero mark. With max 10, 9 of 180 days
                    ' gives 0.5, which is stored as 0, and since Lh holds 9 the box becomes "1".
                    ' Zero days stays at 0.
                    If hta.Text = "0" Then
                        If CInt(Lh.Text) > 0 Then
                            hta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' Unticking here runs this handler again on its restore path. This block has
                    ' not set convertedBox8, so no box is written back.
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox8)
                End Try
            End If
            ' Same steps as the RadioButton1 block, applied to htb.
            If frmMain.RadioButton2.Checked Then
                Try
                    Lh.Text = htb.Text
                    Dim days = CInt(htb.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    htb.Text = mark
                    convertedBox8 = htb
                    If htb.Text = "0" Then
                        If CInt(Lh.Text) > 0 Then
                            htb.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox8)
                End Try
            End If
            If frmMain.RadioButton3.Checked Then
                Try
                    Lh.Text = htc.Text
                    Dim days = CInt(htc.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    htc.Text = mark
                    convertedBox8 = htc
                    If htc.Text = "0" Then
                        If CInt(Lh.Text) > 0 Then
                            htc.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox8)
                End Try
            End If
            If frmMain.RadioButton4.Checked Then
                Try
                    Lh.Text = htd.Text
                    Dim days = CInt(htd.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    htd.Text = mark
                    convertedBox8 = htd
                    If htd.Text = "0" Then
                        If CInt(Lh.Text) > 0 Then
                            htd.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox8)
                End Try
            End If
            ' RadioButton12 selects Tex8, the fifth box in this row, and it takes the same steps
            ' as the blocks above.
            If frmMain.RadioButton12.Checked Then
                Try
                    Lh.Text = Tex8.Text
                    Dim days = CInt(Tex8.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    Tex8.Text = mark
                    convertedBox8 = Tex8
                    If Tex8.Text = "0" Then
                        If CInt(Lh.Text) > 0 Then
                            Tex8.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox8)
                End Try
            End If

        End If
        ' This writes the saved count back into the box converted at ticking, whichever term is
        ' selected now. If nothing was converted, no box is changed.
        If CheckBox8.Checked = False Then
            ' Is compares references, so only the box recorded at ticking matches.
            If convertedBox8 Is hta Then
                ' Lh parsed at ticking, because convertedBox8 is set only after CInt of that same
                ' text succeeded. Going through CInt normalises the text, so a count typed as
                ' "045" comes back as "45".
                hta.Text = CInt(Lh.Text)
            End If
            If convertedBox8 Is htb Then
                htb.Text = CInt(Lh.Text)
            End If
            If convertedBox8 Is htc Then
                htc.Text = CInt(Lh.Text)
            End If
            If convertedBox8 Is htd Then
                htd.Text = CInt(Lh.Text)
            End If
            If convertedBox8 Is Tex8 Then
                Tex8.Text = CInt(Lh.Text)
            End If
            ' Clearing the field makes a later untick with no new conversion write nothing. This
            ' covers the nested untick from DaysNotConverted. It also leaves the field Nothing for
            ' the next tick.
            convertedBox8 = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow as CheckBox8, on rta to rtd and Tex9, with Lr holding the days and
    ''' convertedBox9 the converted box. The three handlers share Label1, TextBox1, Label2 and
    ''' frmMain.Label6, but each keeps its own saved state, so each can be ticked and unticked
    ''' without affecting the others.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then
            Label1.Text = CheckBox9.Text

            Dim mark As Integer
            Try
                ' Parsed again on every tick, so a total changed since another box was ticked is
                ' picked up here.
                frmMain.Label6.Text = CInt(TextBox1.Text) 'Total School Days
            Catch ex As Exception
                DaysNotConverted("Total school days must be a number.", CheckBox9)
                Exit Sub
            End Try
            If frmMain.RadioButton1.Checked Then
                Try
                    Lr.Text = rta.Text
                    Dim days = CInt(rta.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    ' With max 20, 30 of 120 days gives 5.0, which is stored as 5. 3 of 120 gives
                    ' 0.5, which is stored as 0 and then raised to 1 below because Lr holds 3.
                    mark = days / totalDays * maxnumber
                    rta.Text = mark
                    convertedBox9 = rta
                    If rta.Text = "0" Then
                        If CInt(Lr.Text) > 0 Then
                            rta.Text = "1"
                        End If
                    End If
                Catch ex As Exception
                    ' The untick from here restores nothing, because convertedBox9 was not set in
                    ' this block.
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox9)
                End Try
            End If
            If frmMain.RadioButton2.Checked Then
                Try
                    Lr.Text = rtb.Text
                    Dim days = CInt(rtb.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    rtb.Text = mark
                    convertedBox9 = rtb
                    If rtb.Text = "0" Then
                        If CInt(Lr.Text) > 0 Then
                            rtb.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox9)
                End Try
            End If
            If frmMain.RadioButton3.Checked Then
                Try
                    Lr.Text = rtc.Text
                    Dim days = CInt(rtc.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    rtc.Text = mark
                    convertedBox9 = rtc
                    If rtc.Text = "0" Then
                        If CInt(Lr.Text) > 0 Then
                            rtc.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox9)
                End Try
            End If
            If frmMain.RadioButton4.Checked Then
                Try
                    Lr.Text = rtd.Text
                    Dim days = CInt(rtd.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    rtd.Text = mark
                    convertedBox9 = rtd
                    If rtd.Text = "0" Then
                        If CInt(Lr.Text) > 0 Then
                            rtd.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox9)
                End Try
            End If
            ' Tex9 is converted when RadioButton12 is the selected option.
            If frmMain.RadioButton12.Checked Then
                Try
                    Lr.Text = Tex9.Text
                    Dim days = CInt(Tex9.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    Tex9.Text = mark
                    convertedBox9 = Tex9
                    If Tex9.Text = "0" Then
                        If CInt(Lr.Text) > 0 Then
                            Tex9.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox9)
                End Try
            End If

        End If
        ' Restores Lr into the box converted at ticking, as for CheckBox8.
        If CheckBox9.Checked = False Then
            ' If a converted box was edited while ticked, the edit is replaced by the saved days
            ' here.
            If convertedBox9 Is rta Then
                rta.Text = CInt(Lr.Text)
            End If
            If convertedBox9 Is rtb Then
                rtb.Text = CInt(Lr.Text)
            End If
            If convertedBox9 Is rtc Then
                rtc.Text = CInt(Lr.Text)
            End If
            If convertedBox9 Is rtd Then
                rtd.Text = CInt(Lr.Text)
            End If
            If convertedBox9 Is Tex9 Then
                Tex9.Text = CInt(Lr.Text)
            End If
            ' Reset so the next tick starts with no recorded box.
            convertedBox9 = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow as CheckBox8, on sta to std and Tex10, with Ls holding the days and
    ''' convertedBox10 the converted box.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then
            Label1.Text = CheckBox10.Text

            Dim mark As Integer
            Try
                frmMain.Label6.Text = CInt(TextBox1.Text) 'Total School Days
            Catch ex As Exception
                DaysNotConverted("Total school days must be a number.", CheckBox10)
                Exit Sub
            End Try
            If frmMain.RadioButton1.Checked Then
                Try
                    Ls.Text = sta.Text
                    Dim days = CInt(sta.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    ' A huge count such as 2000000000 days of 1 with max 10 gives 2E10. That
                    ' exceeds the Integer range, so the store throws, and the Catch shows the
                    ' message and unticks the box.
                    mark = days / totalDays * maxnumber
                    sta.Text = mark
                    convertedBox10 = sta
                    ' Comparing with the text "0" works because mark has just been written in its
                    ' plain decimal form.
                    If sta.Text = "0" Then
                        If CInt(Ls.Text) > 0 Then
                            sta.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox10)
                End Try
            End If

            ' Converts stb the same way when RadioButton2 is selected.
            If frmMain.RadioButton2.Checked Then
                Try
                    Ls.Text = stb.Text
                    Dim days = CInt(stb.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    stb.Text = mark
                    convertedBox10 = stb
                    If stb.Text = "0" Then
                        If CInt(Ls.Text) > 0 Then
                            stb.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox10)
                End Try

            End If
            If frmMain.RadioButton3.Checked Then
                Try
                    Ls.Text = stc.Text
                    Dim days = CInt(stc.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    stc.Text = mark
                    convertedBox10 = stc
                    If stc.Text = "0" Then
                        If CInt(Ls.Text) > 0 Then
                            stc.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox10)
                End Try
            End If
            ' Converts std the same way when RadioButton4 is selected.
            If frmMain.RadioButton4.Checked Then
                Try
                    Ls.Text = std.Text
                    Dim days = CInt(std.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    std.Text = mark
                    convertedBox10 = std
                    If std.Text = "0" Then
                        If CInt(Ls.Text) > 0 Then
                            std.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox10)
                End Try
            End If
            ' Converts Tex10 when RadioButton12 is selected.
            If frmMain.RadioButton12.Checked Then
                Try
                    Ls.Text = Tex10.Text
                    Dim days = CInt(Tex10.Text)  'Days HERE
                    Dim totalDays = CInt(TextBox1.Text) 'Total School Days
                    Dim maxnumber = CInt(Label2.Text) 'Max Number
                    mark = days / totalDays * maxnumber
                    Tex10.Text = mark
                    convertedBox10 = Tex10
                    If Tex10.Text = "0" Then
                        If CInt(Ls.Text) > 0 Then
                            Tex10.Text = "1"
                        End If
                    End If

                Catch ex As Exception
                    DaysNotConverted("The days could not be converted to a mark.", CheckBox10)
                End Try
            End If

        End If
        ' Restores Ls into the box converted at ticking, as for CheckBox8.
        If CheckBox10.Checked = False Then
            ' The saved count goes back into the box converted at ticking. Ls has already parsed
            ' once, because convertedBox10 is set only after that.
            If convertedBox10 Is sta Then
                sta.Text = CInt(Ls.Text)
            End If
            If convertedBox10 Is stb Then
                stb.Text = CInt(Ls.Text)
            End If
            If convertedBox10 Is stc Then
                stc.Text = CInt(Ls.Text)
            End If
            If convertedBox10 Is std Then
                std.Text = CInt(Ls.Text)
            End If
            If convertedBox10 Is Tex10 Then
                Tex10.Text = CInt(Ls.Text)
            End If
            ' Cleared so that a second untick, or the nested untick after a failed tick, changes
            ' nothing.
            convertedBox10 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Tells the user why the days were not converted and unticks the box, which keeps its days.
    ''' </summary>
    Private Sub DaysNotConverted(ByVal message As String, ByVal box As CheckBox)
        ' Show blocks until the user closes the message, so the box stays ticked while the message
        ' is on screen.
        System.Windows.Forms.MessageBox.Show(message)
        ' Changing Checked to False raises CheckedChanged, so the calling handler runs again on
        ' its restore branch before this method returns. Once that nested call ends, the caller
        ' continues with the box already unticked.
        box.Checked = False
    End Sub
End Class
