' Stand-in for Excel's interop assembly (Microsoft.Office.Interop.Excel), which needs Excel itself.
' Only what the program calls is here: a workbook of one worksheet whose cells are set one by one
' and saved to the file the program names, as an XML Spreadsheet 2003 workbook that Excel opens.
Imports System.Xml

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks() As New Workbooks()

        ''' <summary>
        ''' Quit does nothing in this stub. Excel's Application.Quit ends the Excel process.
        ''' </summary>
        Public Sub Quit()
        End Sub
    End Class

    Public Class Workbooks
        Public Function Add() As Workbook
            Return New Workbook()
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly sheet As New Worksheet()

        ''' <summary>The workbook's worksheets; it has one, Worksheets(1).</summary>
        Public ReadOnly Property Worksheets() As Sheets
            Get
                Return New Sheets(sheet)
            End Get
        End Property

        ''' <summary>
        ''' SaveAs always writes an XML Spreadsheet 2003 workbook, whatever the file name's
        ''' extension. Excel saves in its default format.
        ''' </summary>
        Public Sub SaveAs(ByVal Filename As Object)
            Dim settings As New XmlWriterSettings With {.Indent = True}
            Using writer As XmlWriter = XmlWriter.Create(CStr(Filename), settings)
                Const ss As String = "urn:schemas-microsoft-com:office:spreadsheet"
                writer.WriteStartDocument()
                writer.WriteProcessingInstruction("mso-application", "progid=""Excel.Sheet""")
                writer.WriteStartElement("Workbook", ss)
                writer.WriteAttributeString("xmlns", "ss", Nothing, ss)
                writer.WriteStartElement("Worksheet", ss)
                writer.WriteAttributeString("Name", ss, "Sheet1")
                writer.WriteStartElement("Table", ss)
                For Each row As KeyValuePair(Of Integer, SortedDictionary(Of Integer, Object)) In sheet.Cells.Values
                    writer.WriteStartElement("Row", ss)
                    writer.WriteAttributeString("Index", ss, row.Key.ToString())
                    For Each cell As KeyValuePair(Of Integer, Object) In row.Value
                        writer.WriteStartElement("Cell", ss)
                        writer.WriteAttributeString("Index", ss, cell.Key.ToString())
                        writer.WriteStartElement("Data", ss)
                        Dim number As Boolean = TypeOf cell.Value Is Decimal OrElse TypeOf cell.Value Is Integer OrElse TypeOf cell.Value Is Double
                        writer.WriteAttributeString("Type", ss, If(number, "Number", "String"))
                        writer.WriteString(Convert.ToString(cell.Value, Globalization.CultureInfo.InvariantCulture))
                        writer.WriteEndElement()
                        writer.WriteEndElement()
                    Next
                    writer.WriteEndElement()
                Next
                writer.WriteEndDocument()
            End Using
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            Me.sheet = sheet
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Object
            Get
                ' This stub takes only the number 1. A sheet name such as "Sheet1", which Excel
                ' accepts as an index, fails in CInt here.
                If CInt(Index) <> 1 Then Throw New ArgumentOutOfRangeException("Index", "The workbook has one worksheet.")
                Return sheet
            End Get
        End Property
    End Class

    Public Class Worksheet
        Public ReadOnly Property Cells() As New Range()
    End Class

    ''' <summary>The worksheet's cells: Cells(row, column) = value sets one, counting from 1.</summary>
    Public Class Range
        Friend ReadOnly Values As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))

        Default Public Property Item(ByVal RowIndex As Object, ByVal ColumnIndex As Object) As Object
            Get
                ' Here Cells(row, column) gives the stored value itself, or Nothing for an unset
                ' cell. Excel gives a Range whose Value holds it.
                Dim row As SortedDictionary(Of Integer, Object) = Nothing
                Dim value As Object = Nothing
                If Values.TryGetValue(CInt(RowIndex), row) Then row.TryGetValue(CInt(ColumnIndex), value)
                Return value
            End Get
            Set(ByVal value As Object)
                If CInt(RowIndex) < 1 OrElse CInt(ColumnIndex) < 1 Then Throw New ArgumentOutOfRangeException("RowIndex", "Rows and columns count from 1.")
                If Not Values.ContainsKey(CInt(RowIndex)) Then Values(CInt(RowIndex)) = New SortedDictionary(Of Integer, Object)
                Values(CInt(RowIndex))(CInt(ColumnIndex)) = value
            End Set
        End Property
    End Class
End Namespace
