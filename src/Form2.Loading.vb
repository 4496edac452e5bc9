' Binds this form's text boxes to columns of the school table in a DataSet passed in by the
' caller, and sets up the form from the current state of frmMain. Form2_Load reads which of
' frmMain's radio buttons is checked and uses that to choose one of five groups of twelve controls
' to show. It copies captions from frmMain, picks the labels for CheckBox10 to CheckBox12 from
' frmMain.Lmaxs, and disables four of frmMain's commands. Form2_FormClosing re-enables those same
' four commands, so the two handlers have to change together.
Imports System.Data.SqlServerCe
Imports System.Data
Imports System.Math

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the DataSet in dsPupil, then gives each control a Text binding to one column of the
    ''' school table. Any exception stops the remaining bindings, skips UpdateOnChange, and is
    ''' discarded, so the caller gets no sign of the failure. If this is called a second time on the
    ''' same controls, the first Add fails, because a Binding on a property that is already bound
    ''' throws ArgumentException. Only dsPupil changes in that case.
    ''' </summary>
    Public Sub LoadData(ByVal ds As DataSet)
        Try

            ' This assignment comes before the bindings, so dsPupil points at the new DataSet even
            ' if a binding later throws.
            dsPupil = ds
            ' Every binding uses the same DataSet and a data member that begins with "school.", so
            ' the form's BindingContext gives them one shared CurrencyManager. All controls show
            ' the same row and move together when its Position changes.
            mIDt.DataBindings.Add(New Binding("Text", ds, "school.ID"))
            mname.DataBindings.Add(New Binding("Text", ds, "school.FullName"))
            mform.DataBindings.Add(New Binding("Text", ds, "school.stream"))
            mta.DataBindings.Add(New Binding("Text", ds, "school.mta"))
            mtb.DataBindings.Add(New Binding("Text", ds, "school.mtb"))
            mtc.DataBindings.Add(New Binding("Text", ds, "school.mtc"))
            mtd.DataBindings.Add(New Binding("Text", ds, "school.mtd"))
            eta.DataBindings.Add(New Binding("Text", ds, "school.eta"))
            etb.DataBindings.Add(New Binding("Text", ds, "school.etb"))
            etc.DataBindings.Add(New Binding("Text", ds, "school.etc"))
            etd.DataBindings.Add(New Binding("Text", ds, "school.etd"))
            kta.DataBindings.Add(New Binding("Text", ds, "school.kta"))
            ktb.DataBindings.Add(New Binding("Text", ds, "school.ktb"))
            ktc.DataBindings.Add(New Binding("Text", ds, "school.ktc"))
            ktd.DataBindings.Add(New Binding("Text", ds, "school.ktd"))
            cta.DataBindings.Add(New Binding("Text", ds, "school.cta"))
            ctb.DataBindings.Add(New Binding("Text", ds, "school.ctb"))
            ctc.DataBindings.Add(New Binding("Text", ds, "school.ctc"))
            ctd.DataBindings.Add(New Binding("Text", ds, "school.ctd"))
            bta.DataBindings.Add(New Binding("Text", ds, "school.bta"))
            btb.DataBindings.Add(New Binding("Text", ds, "school.btb"))
            btc.DataBindings.Add(New Binding("Text", ds, "school.btc"))
            btd.DataBindings.Add(New Binding("Text", ds, "school.btd"))
            pta.DataBindings.Add(New Binding("Text", ds, "school.pta"))
            ptb.DataBindings.Add(New Binding("Text", ds, "school.ptb"))
            ptc.DataBindings.Add(New Binding("Text", ds, "school.ptc"))
            ptd.DataBindings.Add(New Binding("Text", ds, "school.ptd"))
            gta.DataBindings.Add(New Binding("Text", ds, "school.gta"))
            gtb.DataBindings.Add(New Binding("Text", ds, "school.gtb"))
            gtc.DataBindings.Add(New Binding("Text", ds, "school.gtc"))
            gtd.DataBindings.Add(New Binding("Text", ds, "school.gtd"))
            hta.DataBindings.Add(New Binding("Text", ds, "school.hta"))
            htb.DataBindings.Add(New Binding("Text", ds, "school.htb"))
            htc.DataBindings.Add(New Binding("Text", ds, "school.htc"))
            htd.DataBindings.Add(New Binding("Text", ds, "school.htd"))
            rta.DataBindings.Add(New Binding("Text", ds, "school.rta"))
            rtb.DataBindings.Add(New Binding("Text", ds, "school.rtb"))
            rtc.DataBindings.Add(New Binding("Text", ds, "school.rtc"))
            rtd.DataBindings.Add(New Binding("Text", ds, "school.rtd"))
            sta.DataBindings.Add(New Binding("Text", ds, "school.sta"))
            stb.DataBindings.Add(New Binding("Text", ds, "school.stb"))
            stc.DataBindings.Add(New Binding("Text", ds, "school.stc"))
            std.DataBindings.Add(New Binding("Text", ds, "school.std"))
            ata.DataBindings.Add(New Binding("Text", ds, "school.ata"))
            atb.DataBindings.Add(New Binding("Text", ds, "school.atb"))
            atc.DataBindings.Add(New Binding("Text", ds, "school.atc"))
            atd.DataBindings.Add(New Binding("Text", ds, "school.atd"))
            ' Each of q1 to q4 is bound to one of pa to pd and follows the same a to d suffix
            ' pattern. Form2_Load shows or hides each of them together with the matching mt?, et?
            ' and related controls.
            q1.DataBindings.Add(New Binding("Text", ds, "school.pa"))
            q2.DataBindings.Add(New Binding("Text", ds, "school.pb"))
            q3.DataBindings.Add(New Binding("Text", ds, "school.pc"))
            q4.DataBindings.Add(New Binding("Text", ds, "school.pd"))
            ' Form2_Load never hides Tfro. Tex1 to Tex12, bound below, make up the fifth control
            ' group, and that group stays visible only when frmMain.RadioButton12 is checked.
            Tfro.DataBindings.Add(New Binding("Text", ds, "school.Form"))
            Tex1.DataBindings.Add(New Binding("Text", ds, "school.ThisYear"))
            Tex2.DataBindings.Add(New Binding("Text", ds, "school.WhichTerm"))
            Tex3.DataBindings.Add(New Binding("Text", ds, "school.ktg"))
            Tex4.DataBindings.Add(New Binding("Text", ds, "school.ctg"))
            Tex5.DataBindings.Add(New Binding("Text", ds, "school.btg"))
            Tex6.DataBindings.Add(New Binding("Text", ds, "school.ptg"))
            Tex7.DataBindings.Add(New Binding("Text", ds, "school.gtg"))
            Tex8.DataBindings.Add(New Binding("Text", ds, "school.htg"))
            Tex9.DataBindings.Add(New Binding("Text", ds, "school.rtg"))
            Tex10.DataBindings.Add(New Binding("Text", ds, "school.stg"))
            Tex11.DataBindings.Add(New Binding("Text", ds, "school.atg"))
            Tex12.DataBindings.Add(New Binding("Text", ds, "school.pg"))
            ' Runs only after every binding above has been added without an exception.
            UpdateOnChange(Me)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reverses what Form2_Load did to frmMain by re-enabling the four commands it disabled and
    ''' returning focus to frmMain.TextBox1.
    ''' </summary>
    Private Sub Form2_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Focus comes before SelectAll so that frmMain.TextBox1 has focus and all of its current
        ' text selected, ready to be typed over.
        frmMain.TextBox1.Focus()
        frmMain.TextBox1.SelectAll()
        ' These four members are the same four that Form2_Load sets to False. If a command is
        ' added to one list, it has to be added to the other too.
        frmMain.btexam.Enabled = True
        frmMain.btnxstudent.Enabled = True
        frmMain.ReportsToolStripMenuItem.Enabled = True
        frmMain.sphotosToolStripMenuItem.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets up the form from frmMain's current state. It picks the active control group from
    ''' frmMain's radio buttons, copies captions, chooses the labels for the optional check boxes,
    ''' locks frmMain's commands, and finally sets TextBox1 from frmMain.Label6.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both table adapters are filled before anything else in this handler runs, so their
        ' tables hold data before the Cave text boxes are read further down.
        RemembTableAdapter.Fill(Database3DataSet4.rememb)
        MentsaTableAdapter.Fill(Database2DataSet1.mentsa)
        ' mterm and Tyrs only copy text from frmMain. Nothing keeps them in step if frmMain
        ' changes later.
        mterm.Text = frmMain.RiverTextBox.Text
        Tyrs.Text = frmMain.CloveTextBox.Text
        RadioButton1.Text = frmMain.St1TextBox.Text
        RadioButton2.Text = frmMain.St2TextBox.Text
        RadioButton3.Text = frmMain.St3TextBox.Text
        RadioButton4.Text = frmMain.St4TextBox.Text
        RadioButton5.Text = frmMain.St5TextBox.Text
        RadioButton6.Text = frmMain.St6TextBox.Text
        ' The checks run in the order 1, 2, 3, 4, 12, and each one overwrites ex3. If more than
        ' one of these buttons is checked, the last one in that order decides the caption. If none
        ' is checked, ex3 keeps its designer text.
        If frmMain.RadioButton1.Checked Then
            ex3.Text = frmMain.RadioButton1.Text
        End If
        If frmMain.RadioButton2.Checked Then
            ex3.Text = frmMain.RadioButton2.Text
        End If
        If frmMain.RadioButton3.Checked Then
            ex3.Text = frmMain.RadioButton3.Text
        End If
        If frmMain.RadioButton4.Checked Then
            ex3.Text = frmMain.RadioButton4.Text
        End If
        If frmMain.RadioButton12.Checked Then
            ex3.Text = frmMain.RadioButton12.Text
        End If
        ' There are five groups of twelve controls: the a-suffixed controls with q1, the b group
        ' with q2, the c group with q3, the d group with q4, and Tex1 to Tex12. Each branch raises
        ' its own group in the z-order and hides the other four. If none of these radio buttons is
        ' checked, every group stays visible and Label2 and TextBox1 are left unchanged.
        If frmMain.RadioButton1.Checked Then
            mta.BringToFront()
            eta.BringToFront()
            kta.BringToFront()
            cta.BringToFront()
            bta.BringToFront()
            pta.BringToFront()
            gta.BringToFront()
            hta.BringToFront()
            rta.BringToFront()
            sta.BringToFront()
            ata.BringToFront()
            q1.BringToFront()
            mtb.Visible = False
            etb.Visible = False
            ktb.Visible = False
            ctb.Visible = False
            btb.Visible = False
            ptb.Visible = False
            gtb.Visible = False
            htb.Visible = False
            rtb.Visible = False
            stb.Visible = False
            atb.Visible = False
            q2.Visible = False
            mtc.Visible = False
            etc.Visible = False
            ktc.Visible = False
            ctc.Visible = False
            btc.Visible = False
            ptc.Visible = False
            gtc.Visible = False
            htc.Visible = False
            rtc.Visible = False
            stc.Visible = False
            atc.Visible = False
            q3.Visible = False
            mtd.Visible = False
            etd.Visible = False
            ktd.Visible = False
            ctd.Visible = False
            btd.Visible = False
            ptd.Visible = False
            gtd.Visible = False
            htd.Visible = False
            rtd.Visible = False
            std.Visible = False
            atd.Visible = False
            q4.Visible = False

            ' Hiding a group does not remove its bindings, so the hidden controls still follow the
            ' current school row.
            Tex1.Visible = False
            Tex2.Visible = False
            Tex3.Visible = False
            Tex4.Visible = False
            Tex5.Visible = False
            Tex6.Visible = False
            Tex7.Visible = False
            Tex8.Visible = False
            Tex9.Visible = False
            Tex10.Visible = False
            Tex11.Visible = False
            Tex12.Visible = False
            ' Each branch takes Label2 and TextBox1 from its own Cave text box: Cave1 here, then
            ' Cave2 to Cave5 for the later branches. The TextBox1 value set here can be replaced
            ' at the end of this handler.
            Label2.Text = Cave1TextBox.Text
            TextBox1.Text = Label2.Text
            ' This is an exact string comparison with "0", so a value such as "00" or " 0" does
            ' not trigger it. Disabling GroupBox2 also disables every control inside it. The
            ' replaced ex3 text overrides the caption set earlier.
            If Cave1TextBox.Text = "0" Then
                GroupBox2.Enabled = False
                ex3.Text = "THE EXAM NOT DONE"
            End If
        End If

        ' This branch follows the same pattern as the RadioButton1 branch: it keeps the b group
        ' and q2 and reads Cave2TextBox.
        If frmMain.RadioButton2.Checked Then
            mtb.BringToFront()
            etb.BringToFront()
            ktb.BringToFront()
            ctb.BringToFront()
            btb.BringToFront()
            ptb.BringToFront()
            gtb.BringToFront()
            htb.BringToFront()
            rtb.BringToFront()
            stb.BringToFront()
            atb.BringToFront()
            q2.BringToFront()
            mta.Visible = False
            eta.Visible = False
            kta.Visible = False
            cta.Visible = False
            bta.Visible = False
            pta.Visible = False
            gta.Visible = False
            hta.Visible = False
            rta.Visible = False
            sta.Visible = False
            ata.Visible = False
            q1.Visible = False
            mtc.Visible = False
            etc.Visible = False
            ktc.Visible = False
            ctc.Visible = False
            btc.Visible = False
            ptc.Visible = False
            gtc.Visible = False
            htc.Visible = False
            rtc.Visible = False
            stc.Visible = False
            atc.Visible = False
            q3.Visible = False
            mtd.Visible = False
            etd.Visible = False
            ktd.Visible = False
            ctd.Visible = False
            btd.Visible = False
            ptd.Visible = False
            gtd.Visible = False
            htd.Visible = False
            rtd.Visible = False
            std.Visible = False
            atd.Visible = False
            q4.Visible = False

            Tex1.Visible = False
            Tex2.Visible = False
            Tex3.Visible = False
            Tex4.Visible = False
            Tex5.Visible = False
            Tex6.Visible = False
            Tex7.Visible = False
            Tex8.Visible = False
            Tex9.Visible = False
            Tex10.Visible = False
            Tex11.Visible = False
            Tex12.Visible = False
            Label2.Text = Cave2TextBox.Text
            TextBox1.Text = Label2.Text
            If Cave2TextBox.Text = "0" Then
                GroupBox2.Enabled = False
                ex3.Text = "THE EXAM NOT DONE"
            End If
        End If

        ' This branch keeps the c group and q3 and reads Cave3TextBox.
        If frmMain.RadioButton3.Checked Then
            mtc.BringToFront()
            etc.BringToFront()
            ktc.BringToFront()
            ctc.BringToFront()
            btc.BringToFront()
            ptc.BringToFront()
            gtc.BringToFront()
            htc.BringToFront()
            rtc.BringToFront()
            stc.BringToFront()
            atc.BringToFront()
            q3.BringToFront()
            mta.Visible = False
            eta.Visible = False
            kta.Visible = False
            cta.Visible = False
            bta.Visible = False
            pta.Visible = False
            gta.Visible = False
            hta.Visible = False
            rta.Visible = False
            sta.Visible = False
            ata.Visible = False
            q1.Visible = False
            mtb.Visible = False
            etb.Visible = False
            ktb.Visible = False
            ctb.Visible = False
            btb.Visible = False
            ptb.Visible = False
            gtb.Visible = False
            htb.Visible = False
            rtb.Visible = False
            stb.Visible = False
            atb.Visible = False
            q2.Visible = False
            mtd.Visible = False
            etd.Visible = False
            ktd.Visible = False
            ctd.Visible = False
            btd.Visible = False
            ptd.Visible = False
            gtd.Visible = False
            htd.Visible = False
            rtd.Visible = False
            std.Visible = False
            atd.Visible = False
            q4.Visible = False

            Tex1.Visible = False
            Tex2.Visible = False
            Tex3.Visible = False
            Tex4.Visible = False
            Tex5.Visible = False
            Tex6.Visible = False
            Tex7.Visible = False
            Tex8.Visible = False
            Tex9.Visible = False
            Tex10.Visible = False
            Tex11.Visible = False
            Tex12.Visible = False
            Label2.Text = Cave3TextBox.Text
            TextBox1.Text = Label2.Text
            If Cave3TextBox.Text = "0" Then
                GroupBox2.Enabled = False
                ex3.Text = "THE EXAM NOT DONE"
            End If
        End If

        ' This branch keeps the d group and q4 and reads Cave4TextBox.
        If frmMain.RadioButton4.Checked Then
            mtd.BringToFront()
            etd.BringToFront()
            ktd.BringToFront()
            ctd.BringToFront()
            btd.BringToFront()
            ptd.BringToFront()
            gtd.BringToFront()
            htd.BringToFront()
            rtd.BringToFront()
            std.BringToFront()
            atd.BringToFront()
            q4.BringToFront()
            mta.Visible = False
            eta.Visible = False
            kta.Visible = False
            cta.Visible = False
            bta.Visible = False
            pta.Visible = False
            gta.Visible = False
            hta.Visible = False
            rta.Visible = False
            sta.Visible = False
            ata.Visible = False
            q1.Visible = False
            mtb.Visible = False
            etb.Visible = False
            ktb.Visible = False
            ctb.Visible = False
            btb.Visible = False
            ptb.Visible = False
            gtb.Visible = False
            htb.Visible = False
            rtb.Visible = False
            stb.Visible = False
            atb.Visible = False
            q2.Visible = False
            mtc.Visible = False
            etc.Visible = False
            ktc.Visible = False
            ctc.Visible = False
            btc.Visible = False
            ptc.Visible = False
            gtc.Visible = False
            htc.Visible = False
            rtc.Visible = False
            stc.Visible = False
            atc.Visible = False
            q3.Visible = False
            Tex1.Visible = False
            Tex2.Visible = False
            Tex3.Visible = False
            Tex4.Visible = False
            Tex5.Visible = False
            Tex6.Visible = False
            Tex7.Visible = False
            Tex8.Visible = False
            Tex9.Visible = False
            Tex10.Visible = False
            Tex11.Visible = False
            Tex12.Visible = False
            Label2.Text = Cave4TextBox.Text
            TextBox1.Text = Label2.Text
            If Cave4TextBox.Text = "0" Then
                GroupBox2.Enabled = False
                ex3.Text = "THE EXAM NOT DONE"
            End If
        End If
        ' This is the only branch that leaves Tex1 to Tex12 visible. It hides all 48 controls in
        ' the four lettered groups and reads Cave5TextBox.
        If frmMain.RadioButton12.Checked Then
            Tex1.BringToFront()
            Tex2.BringToFront()
            Tex3.BringToFront()
            Tex4.BringToFront()
            Tex5.BringToFront()
            Tex6.BringToFront()
            Tex7.BringToFront()
            Tex8.BringToFront()
            Tex9.BringToFront()
            Tex10.BringToFront()
            Tex11.BringToFront()
            Tex12.BringToFront()
            mta.Visible = False
            eta.Visible = False
            kta.Visible = False
            cta.Visible = False
            bta.Visible = False
            pta.Visible = False
            gta.Visible = False
            hta.Visible = False
            rta.Visible = False
            sta.Visible = False
            ata.Visible = False
            q1.Visible = False
            mtb.Visible = False
            etb.Visible = False
            ktb.Visible = False
            ctb.Visible = False
            btb.Visible = False
            ptb.Visible = False
            gtb.Visible = False
            htb.Visible = False
            rtb.Visible = False
            stb.Visible = False
            atb.Visible = False
            q2.Visible = False
            mtc.Visible = False
            etc.Visible = False
            ktc.Visible = False
            ctc.Visible = False
            btc.Visible = False
            ptc.Visible = False
            gtc.Visible = False
            htc.Visible = False
            rtc.Visible = False
            stc.Visible = False
            atc.Visible = False
            q3.Visible = False
            mtd.Visible = False
            etd.Visible = False
            ktd.Visible = False
            ctd.Visible = False
            btd.Visible = False
            ptd.Visible = False
            gtd.Visible = False
            htd.Visible = False
            rtd.Visible = False
            std.Visible = False
            atd.Visible = False
            q4.Visible = False
            ' Unlike the other branches, this one leaves ButtoSAVE enabled when Cave5TextBox is
            ' "0". Only GroupBox2 is disabled.
            Label2.Text = Cave5TextBox.Text
            TextBox1.Text = Label2.Text
            If Cave5TextBox.Text = "0" Then
                GroupBox2.Enabled = False
                ex3.Text = "THE EXAM NOT DONE"
            End If
        End If
        ' CheckBox1 to CheckBox9 always take their labels from fixed frmMain text boxes. Only
        ' CheckBox10 to CheckBox12 depend on frmMain.Lmaxs.
        CheckBox1.Text = frmMain.MathsTextBox.Text

        CheckBox2.Text = frmMain.EnglishTextBox.Text
        CheckBox3.Text = frmMain.KiswahiliTextBox.Text
        CheckBox4.Text = frmMain.ChemistryTextBox.Text
        CheckBox5.Text = frmMain.BiologyTextBox.Text
        CheckBox6.Text = frmMain.PhysicsTextBox.Text
        CheckBox7.Text = frmMain.GeographyTextBox.Text
        CheckBox8.Text = frmMain.HistoryTextBox.Text
        CheckBox9.Text = frmMain.ReligionTextBox.Text
        ' An empty Lmaxs gives the same labels as "1ST OPTION". The comparisons are exact string
        ' matches, so any other non-empty value, for example "1st option", leaves CheckBox10 to
        ' CheckBox12 with their designer text.
        If frmMain.Lmaxs.Text = "" Then
            CheckBox10.Text = frmMain.BusinessTextBox.Text
            CheckBox11.Text = frmMain.AgricultureTextBox.Text
            CheckBox12.Text = frmMain.ComputerTextBox.Text
        Else
            If frmMain.Lmaxs.Text = "1ST OPTION" Then
                CheckBox10.Text = frmMain.BusinessTextBox.Text
                CheckBox11.Text = frmMain.AgricultureTextBox.Text
                CheckBox12.Text = frmMain.ComputerTextBox.Text
            End If
            If frmMain.Lmaxs.Text = "2ND OPTION" Then
                CheckBox10.Text = frmMain.Oth1TextBox.Text
                CheckBox11.Text = frmMain.Oth2TextBox.Text
                CheckBox12.Text = frmMain.Oth3TextBox.Text
            End If
            ' "3RD OPTION" gives Oth4 to Oth6, while "2ND OPTION" above gives Oth1 to Oth3. At
            ' most one of these If blocks can match any given value.
            If frmMain.Lmaxs.Text = "3RD OPTION" Then
                CheckBox10.Text = frmMain.Oth4TextBox.Text
                CheckBox11.Text = frmMain.Oth5TextBox.Text
                CheckBox12.Text = frmMain.Oth6TextBox.Text
            End If
        End If
        ' This check comes after the group branches, so its ex3 text replaces any caption or "THE
        ' EXAM NOT DONE" written earlier. It is also the only place where ButtoSAVE is disabled.
        If frmMain.RadioButton5.Checked Then
            GroupBox2.Enabled = False
            ex3.Text = "NO EXAM SELECTED"
            ButtoSAVE.Enabled = False
        End If
        ' These four commands stay disabled until Form2_FormClosing turns them back on.
        frmMain.btexam.Enabled = False
        frmMain.btnxstudent.Enabled = False
        frmMain.ReportsToolStripMenuItem.Enabled = False
        frmMain.sphotosToolStripMenuItem.Enabled = False

        ' Pressing Enter on the form activates ButtoSAVE, including when ButtoSAVE was disabled
        ' just above.
        Me.AcceptButton = Me.ButtoSAVE

        ' frmMain.Label6 has the final say over TextBox1 and replaces the Cave value copied
        ' earlier. CInt rounds halves to the nearest even number, so "12.5" becomes 12 and "13.5"
        ' becomes 14, and the integer is turned back into text. Empty or non-numeric text makes
        ' CInt throw, which is caught here, so TextBox1 keeps the value from Label2.
        Try
            TextBox1.Text = CInt(frmMain.Label6.Text)
        Catch ex As Exception
        End Try

    End Sub

End Class
