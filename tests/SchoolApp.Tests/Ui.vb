Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>Runs the program's screens in a test, as a user would.</summary>
Friend Module Ui

    ''' <summary>
    ''' Runs a test on a thread of its own (STA, as Windows Forms wants), so that it starts with
    ''' fresh databases (unless fresh is False), fresh default forms and no window of another test.
    ''' </summary>
    Friend Sub Run(ByVal test As Action, Optional ByVal fresh As Boolean = True)
        If fresh Then TestData.Reset()
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         test()
                                     Catch ex As Exception
                                         failure = ExceptionDispatchInfo.Capture(ex)
                                     Finally
                                         For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             form.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' The program's start: frmMain shows the splash, fills its settings and
    ''' makes the data module. The test host is not the program, so the module is then pointed at
    ''' the folder the program's files were built into.
    ''' </summary>
    Friend Function Start() As SchoolApp.frmMain
        Dim main As SchoolApp.frmMain = Forms.frmMain
        main.Show()
        Pump()
        SchoolData.schoolData.DataModule = New SchoolData.schoolData(TestData.Folder)
        Return main
    End Function

    ''' <summary>The program's default forms, as its own code names them (frmMain, Form2, ...).</summary>
    Friend ReadOnly Property Forms() As Global.SchoolApp.My.MyProject.MyForms
        Get
            Return Global.SchoolApp.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Lets the screens handle what is waiting for them.</summary>
    Friend Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>Logs in with the login password, as LoginForm1 asks for it.</summary>
    Friend Sub LogIn(ByVal main As SchoolApp.frmMain, ByVal password As String)
        Using boxes As New Boxes()
            main.LoginToolStripMenuItem.PerformClick()
            Pump()
            Forms.LoginForm1.Password.Text = password
            Forms.LoginForm1.OK.PerformClick()
            Pump()
        End Using
    End Sub

    ''' <summary>A small picture file for the photo screens to upload.</summary>
    Friend Function Picture(ByVal color As Drawing.Color) As String
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "SchoolApp " & color.Name & ".bmp")
        Using image As New Drawing.Bitmap(4, 4)
            Using g As Drawing.Graphics = Drawing.Graphics.FromImage(image)
                g.Clear(color)
            End Using
            image.Save(file, Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Return file
    End Function

    ''' <summary>Answers an open-file dialog (Mono's window for it) with this file.</summary>
    Friend Function PickFile(ByVal file As String) As Action(Of Form)
        Return Sub(window)
                   Dim name As ComboBox = window.Controls.OfType(Of ComboBox)().First(Function(box) box.GetType() Is GetType(ComboBox) AndAlso Not box.Text.Contains("*."))
                   name.Text = file
                   window.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Selects a row of a grid and presses the Delete key on it.</summary>
    Friend Sub PressDelete(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        grid.Rows(row).Selected = True
        GetType(DataGridView).GetMethod("ProcessDeleteKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {Keys.Delete})
    End Sub

    ''' <summary>Clicks the header of a grid's row, as a user picks a student.</summary>
    Friend Sub ClickRowHeader(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(0)
        Dim click As New DataGridViewCellMouseEventArgs(-1, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        GetType(DataGridView).GetMethod("OnRowHeaderMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, New Object() {click})
    End Sub
End Module

''' <summary>
''' Answers the message boxes (and other modal windows) that the program shows while it is in
''' use, in turn, and keeps what each said.
''' </summary>
Friend Class Boxes
    Implements IDisposable

    Private ReadOnly timer As New System.Windows.Forms.Timer With {.Interval = 50}
    Private ReadOnly answers As Queue(Of DialogResult)
    Friend ReadOnly Said As New List(Of String)
    ''' <summary>Called with each modal window that is not a message box, to fill in and close.</summary>
    Friend Handler As Action(Of Form)

    Friend Sub New(ByVal ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        AddHandler timer.Tick, AddressOf Answer
        timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not form.Modal OrElse Not form.Visible Then Continue For
            If form.GetType().Name = "MessageBoxForm" Then
                Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Said.Add(form.Text & ": " & CStr(text.GetValue(form)))
                form.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            ElseIf Handler IsNot Nothing Then
                Handler(form)
            End If
        Next
    End Sub

    ''' <summary>Everything the message boxes said, one line each.</summary>
    Friend ReadOnly Property All() As String
        Get
            Return String.Join(Environment.NewLine, Said)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
