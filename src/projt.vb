Imports System.Drawing.Printing

''' <summary>
''' Completes what frmMain marks for it: a year change (Lchyear "changeyear"; with Button6 "depromo"
''' it is a year reset), a new term (Lnewte "NewTerm") or new stream names (Lclasscha "classchange",
''' the names in Lsta to Lstf). With no mark it prints the reports of a class for the exam chosen
''' on frmMain. Nothing changes until PROCEED; CANCEL drops the marked procedure.
''' </summary>
Public Class projt

    Private Shared ReadOnly CLASSES() As String = {"F1", "F2", "F3", "F4", "F5", "F6"}

    ''' <summary>The subjects of the report (name, column of the exam's marks) and the students, in class order.</summary>
    Private subjects As New List(Of KeyValuePair(Of String, String))
    Private reports As New List(Of DataRow)
    Private page As Integer

    Private Sub projt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With frmMain
            If .Lchyear.Text = "changeyear" AndAlso .Button6.Text = "depromo" Then
                Label1.Text = "EVERY STUDENT MOVES DOWN ONE CLASS, F1 STAYS F1. PROCEED?"
            ElseIf .Lchyear.Text = "changeyear" Then
                Label1.Text = "YEAR " & .ComboBox1.Text & ": EVERY STUDENT MOVES UP ONE CLASS, F6 STAYS F6. PROCEED?"
            ElseIf .Lnewte.Text = "NewTerm" Then
                Label1.Text = "THE TERM BECOMES " & .ComboBox2.Text & ". PROCEED?"
            ElseIf .Lclasscha.Text = "classchange" Then
                Label1.Text = "THE STREAMS OF EVERY CLASS ARE RENAMED " & .Lsta.Text & ", " & .Lstb.Text & ", " & .Lstc.Text & ", " & .Lstd.Text & ", " & .Lste.Text & ", " & .Lstf.Text & ". PROCEED?"
            ElseIf ExamLetter() = "" Then
                Label1.Text = "CHOOSE AN EXAM ON THE MAIN SCREEN FIRST."
                Button1.Enabled = False
            Else
                Label1.Text = "CHOOSE THE CLASS WHOSE REPORTS OF " & ExamName() & " TO PRINT."
                ComboBox1.Visible = True
                Button1.Text = "PRINT"
            End If
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        With frmMain
            If .Lchyear.Text = "changeyear" Then
                If .Button6.Text = "depromo" Then
                    MoveClasses(-1)
                Else
                    MoveClasses(1)
                    .CloveTextBox.Text = .ComboBox1.Text
                    .PostedBindingSource.EndEdit()
                    .PostedTableAdapter.Update(.Database1DataSet5.posted)
                End If
                .Lchyear.Text = ""
                .Button6.Text = "Yr reset"
            ElseIf .Lnewte.Text = "NewTerm" Then
                .RiverTextBox.Text = .ComboBox2.Text
                .PostedBindingSource.EndEdit()
                .PostedTableAdapter.Update(.Database1DataSet5.posted)
                .Lnewte.Text = ""
            ElseIf .Lclasscha.Text = "classchange" Then
                RenameStreams()
                .Lclasscha.Text = ""
            Else
                If ComboBox1.Text = "" Then Exit Sub
                Rank(ComboBox1.Text)
                If reports.Count = 0 Then
                    Label1.Text = "NO STUDENTS IN " & ComboBox1.Text & "."
                    Exit Sub
                End If
                PrintPreviewDialog1.ShowDialog()
            End If
            ' Shows what was stored.
            .PostedTableAdapter.Fill(.Database1DataSet5.posted)
            .Labeterm.Text = .RiverTextBox.Text
            .Labyer.Text = .CloveTextBox.Text
            .LoadData()
        End With
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        With frmMain
            .Lchyear.Text = ""
            .Button6.Text = "Yr reset"
            .Lnewte.Text = ""
            .Lclasscha.Text = ""
        End With
        Me.Close()
    End Sub

    ''' <summary>Moves every student up (1) or down (-1) one class, with the class at the front of the stream.</summary>
    Private Sub MoveClasses(ByVal stepBy As Integer)
        Dim ds As DataSet = SchoolData.schoolData.DataModule.GetStudentDetails()
        For Each row As DataRow In ds.Tables("school").Rows
            Dim form As String = If(IsDBNull(row("Form")), "", CStr(row("Form")))
            Dim n As Integer = Array.IndexOf(CLASSES, form)
            If n >= 0 Then
                Dim moved As String = CLASSES(Math.Min(Math.Max(n + stepBy, 0), CLASSES.Length - 1))
                row("Form") = moved
                If Not IsDBNull(row("stream")) AndAlso CStr(row("stream")).StartsWith(form) Then
                    row("stream") = moved & CStr(row("stream")).Substring(form.Length)
                End If
            End If
        Next
        SchoolData.schoolData.DataModule.Savepupils(ds)
    End Sub

    ''' <summary>Stores the new stream names in veri, and moves each student to its stream's new name.</summary>
    Private Sub RenameStreams()
        With frmMain
            Dim boxes() As TextBox = {.St1TextBox, .St2TextBox, .St3TextBox, .St4TextBox, .St5TextBox, .St6TextBox}
            Dim olds() As String = (From box In boxes Select box.Text).ToArray()
            Dim news() As String = {.Lsta.Text, .Lstb.Text, .Lstc.Text, .Lstd.Text, .Lste.Text, .Lstf.Text}
            Dim ds As DataSet = SchoolData.schoolData.DataModule.GetStudentDetails()
            For Each row As DataRow In ds.Tables("school").Rows
                If Not IsDBNull(row("Form")) AndAlso Not IsDBNull(row("stream")) AndAlso CStr(row("stream")).StartsWith(CStr(row("Form"))) Then
                    Dim i As Integer = Array.IndexOf(olds, CStr(row("stream")).Substring(CStr(row("Form")).Length))
                    If i >= 0 Then row("stream") = CStr(row("Form")) & news(i)
                End If
            Next
            For i As Integer = 0 To boxes.Length - 1
                boxes(i).Text = news(i)
            Next
            .VeriBindingSource.EndEdit()
            .VeriTableAdapter.Update(.Database2DataSet.veri)
            .VeriTableAdapter.Fill(.Database2DataSet.veri)
            SchoolData.schoolData.DataModule.Savepupils(ds)
        End With
    End Sub

    ''' <summary>The letter of the exam chosen on frmMain, as its mark columns end (mta, ..., pa for the first).</summary>
    Private Function ExamLetter() As String
        With frmMain
            If .RadioButton1.Checked Then Return "a"
            If .RadioButton2.Checked Then Return "b"
            If .RadioButton3.Checked Then Return "c"
            If .RadioButton4.Checked Then Return "d"
            If .RadioButton12.Checked Then Return "g"
        End With
        Return ""
    End Function

    Private Function ExamName() As String
        For Each exam As RadioButton In {frmMain.RadioButton1, frmMain.RadioButton2, frmMain.RadioButton3, frmMain.RadioButton4, frmMain.RadioButton12}
            If exam.Checked Then Return exam.Text
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Stores each student's total of the exam's marks and positions in class (CPos) and in stream
    ''' (SPos); equal totals share a position. The subjects are those of the exam's columns in
    ''' Form2: the fifth exam (g) has none for maths and english. The results go to verperf too.
    ''' </summary>
    Private Sub Rank(ByVal form As String)
        Dim letter As String = ExamLetter()
        With frmMain
            Dim options() As TextBox = {.BusinessTextBox, .AgricultureTextBox, .ComputerTextBox}
            If .Lmaxs.Text = "2ND OPTION" Then options = New TextBox() {.Oth1TextBox, .Oth2TextBox, .Oth3TextBox}
            If .Lmaxs.Text = "3RD OPTION" Then options = New TextBox() {.Oth4TextBox, .Oth5TextBox, .Oth6TextBox}
            Dim names() As String = {.MathsTextBox.Text, .EnglishTextBox.Text, .KiswahiliTextBox.Text, .ChemistryTextBox.Text, .BiologyTextBox.Text, .PhysicsTextBox.Text, .GeographyTextBox.Text, .HistoryTextBox.Text, .ReligionTextBox.Text, options(0).Text, options(1).Text, options(2).Text}
            Dim columns() As String = {"mt", "et", "kt", "ct", "bt", "pt", "gt", "ht", "rt", "st", "at", "p"}
            subjects.Clear()
            For i As Integer = If(letter = "g", 2, 0) To names.Length - 1
                subjects.Add(New KeyValuePair(Of String, String)(names(i), columns(i) & letter))
            Next
        End With
        reports.Clear()
        For Each pupil As DataRow In SchoolData.schoolData.DataModule.Getpupils().Tables("school").Rows
            If Equals(pupil("Form"), form) Then
                Dim row As DataRow = SchoolData.schoolData.DataModule.GetPup(CInt(pupil("ID"))).Tables("school").Rows(0)
                row("TotalMarks") = (From subject In subjects Where Not IsDBNull(row(subject.Value)) Select CDec(row(subject.Value))).Sum()
                reports.Add(row)
            End If
        Next
        For Each row As DataRow In reports
            Dim total As Decimal = CDec(row("TotalMarks"))
            row("CPos") = 1 + reports.Where(Function(other) CDec(other("TotalMarks")) > total).Count()
            row("SPos") = 1 + reports.Where(Function(other) Equals(other("stream"), row("stream")) AndAlso CDec(other("TotalMarks")) > total).Count()
            SchoolData.schoolData.DataModule.SavePup(row.Table.DataSet)
        Next
        RecordPerformance()
        reports = reports.OrderBy(Function(row) CDec(row("CPos"))).ToList()
    End Sub

    ''' <summary>
    ''' Records each ranked student's result of the year and term in verperf, which frmMain's Past
    ''' performance shows: one row a student, year and term. Printing again in the same term
    ''' updates the row's figures and keeps what was typed into the others. GRADE (ik7) stays empty.
    ''' </summary>
    Private Sub RecordPerformance()
        Dim year As String = frmMain.CloveTextBox.Text
        Dim term As String = frmMain.RiverTextBox.Text
        Dim performance As New Database3DataSet2()
        Dim adapter As New Database3DataSet2TableAdapters.verperfTableAdapter()
        adapter.Fill(performance.verperf)
        For Each row As DataRow In reports
            Dim number As String = CStr(row("ID"))
            Dim past As Database3DataSet2.verperfRow = performance.verperf.FirstOrDefault(Function(other) Equals(other("ik1"), number) AndAlso Equals(other("ik2"), year) AndAlso Equals(other("ik3"), term))
            If past Is Nothing Then past = performance.verperf.AddverperfRow(number, year, term, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            past("ik4") = row("FullName")
            past("ik5") = row("stream")
            past("ik6") = CStr(row("TotalMarks"))
            past("ik8") = CStr(row("CPos"))
            past("ik9") = CStr(row("SPos"))
        Next
        adapter.Update(performance.verperf)
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        page = 0
    End Sub

    ''' <summary>One student's report form a page, headed with the school's details and badge.</summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim row As DataRow = reports(page)
        Dim font As New Font("Times New Roman", 11)
        Dim bold As New Font("Times New Roman", 14, FontStyle.Bold)
        Dim x As Integer = e.MarginBounds.Left
        Dim y As Integer = e.MarginBounds.Top
        With frmMain
            If .ImagPictureBox.Image IsNot Nothing Then e.Graphics.DrawImage(.ImagPictureBox.Image, x, y, 80, 80)
            e.Graphics.DrawString(.StatesnameTextBox.Text, bold, Brushes.Black, x + 100, y)
            e.Graphics.DrawString("P.O. BOX " & .BoxnoTextBox.Text & ", " & .RegioTextBox.Text, font, Brushes.Black, x + 100, y + 25)
            e.Graphics.DrawString("TEL: " & .TelnoTextBox.Text & "   EMAIL: " & .EmailnoTextBox.Text, font, Brushes.Black, x + 100, y + 45)
            e.Graphics.DrawString(.Vgd1TextBox.Text.Trim(), font, Brushes.Black, x + 100, y + 65)
            y += 110
            e.Graphics.DrawString("REPORT FORM: " & ExamName() & ", " & .RiverTextBox.Text & " " & .CloveTextBox.Text, bold, Brushes.Black, x, y)
        End With
        y += 35
        e.Graphics.DrawString("ADM NO.: " & CStr(row("ID")) & "    NAME: " & CStr(row("FullName")), font, Brushes.Black, x, y)
        y += 20
        e.Graphics.DrawString("CLASS: " & CStr(row("Form")) & "    STREAM: " & If(IsDBNull(row("stream")), "", CStr(row("stream"))), font, Brushes.Black, x, y)
        y += 35
        For Each subject In subjects
            e.Graphics.DrawString(subject.Key, font, Brushes.Black, x, y)
            e.Graphics.DrawString(If(IsDBNull(row(subject.Value)), "-", CStr(row(subject.Value))), font, Brushes.Black, x + 250, y)
            y += 20
        Next
        y += 15
        e.Graphics.DrawString("TOTAL MARKS: " & CStr(row("TotalMarks")), bold, Brushes.Black, x, y)
        y += 25
        e.Graphics.DrawString("POSITION IN CLASS: " & CStr(row("CPos")) & " OUT OF " & reports.Count, font, Brushes.Black, x, y)
        y += 20
        e.Graphics.DrawString("POSITION IN STREAM: " & CStr(row("SPos")) & " OUT OF " & reports.Where(Function(other) Equals(other("stream"), row("stream"))).Count(), font, Brushes.Black, x, y)
        page += 1
        e.HasMorePages = page < reports.Count
    End Sub
End Class
