Imports System.Data.SqlServerCe
Imports System.IO

Namespace Global.SchoolData

    ''' <summary>
    ''' The data module of the student screens: reads and saves the students of the school table in
    ''' school.sdf, in the folder the program's data lies in. Every DataSet it hands out holds one
    ''' table named "school" whose columns keep the school table's names, so a save writes each
    ''' column back where it came from.
    ''' </summary>
    Public Class schoolData
        Protected Const PRODUCT_TABLE As String = "school"

        ''' <summary>
        ''' The students' details (GetStudentDetails, GetNewStudentDetails), in the order of the
        ''' grid's headers: ADM NO., NAME, GENDER, CLASS, STREAM, HOUSE, CLUBS, PARENTNAME, KCPEMARKS,
        ''' FEE BALANCE. No column is named for gender, house, clubs or KCPE marks, so the spare
        ''' columns l, m, n and o hold them.
        ''' </summary>
        Private Const DETAILS As String = "[ID], [FullName], [l], [Form], [stream], [m], [n], [ParentName], [o], [Balance]"

        ''' <summary>The module that frmMain creates when it loads, and every student screen reads through.</summary>
        Public Shared DataModule As schoolData

        Private ReadOnly connectionString As String

        Public Sub New(ByVal apppath As String)
            connectionString = "Data Source=" & Path.Combine(apppath, "school.sdf")
        End Sub

        ''' <summary>The students for the main list and the delete screen.</summary>
        Public Function Getpupils() As DataSet
            Return Fetch("SELECT [ID], [FullName], [Form], [stream] FROM [school] ORDER BY [ID]")
        End Function

        ''' <summary>The whole row of the student with this admission number; none is an error.</summary>
        Public Function GetPup(ByVal number As Integer) As DataSet
            Dim ds As DataSet = Fetch("SELECT * FROM [school] WHERE [ID] = @id", New SqlCeParameter("@id", number))
            If ds.Tables(PRODUCT_TABLE).Rows.Count = 0 Then
                Throw New ArgumentException("No student has admission number " & number & ".")
            End If
            Return ds
        End Function

        ''' <summary>One new student row, holding the next free admission number.</summary>
        Public Function GetNewPupil() As DataSet
            Dim ds As DataSet = Fetch("SELECT * FROM [school] WHERE 0 = 1")
            Dim row As DataRow = ds.Tables(PRODUCT_TABLE).NewRow()
            Using connection As New SqlCeConnection(connectionString)
                connection.Open()
                row("ID") = CDec(New SqlCeCommand("SELECT COALESCE(MAX([ID]), 0) + 1 FROM [school]", connection).ExecuteScalar())
            End Using
            ds.Tables(PRODUCT_TABLE).Rows.Add(row)
            Return ds
        End Function

        ''' <summary>The student-details grid: every student, with the ten columns of DETAILS.</summary>
        Public Function GetStudentDetails() As DataSet
            Return Fetch("SELECT " & DETAILS & " FROM [school] ORDER BY [ID]")
        End Function

        ''' <summary>The columns of GetStudentDetails with no rows, for pasting new students into.</summary>
        Public Function GetNewStudentDetails() As DataSet
            Return Fetch("SELECT " & DETAILS & " FROM [school] WHERE 0 = 1")
        End Function

        ''' <summary>
        ''' The photo screen's list: Adm, Name, Class, Stream, Added. Added is the spare column q,
        ''' which holds, here only, the admission number of each student that has a photo in sphot.
        ''' </summary>
        Public Function GetSphotos() As DataSet
            Dim ds As DataSet = Fetch("SELECT [ID], [FullName], [Form], [stream], [q] FROM [school] ORDER BY [ID]")
            Dim photos As New SchoolApp.Database1DataSet3()
            Call New SchoolApp.Database1DataSet3TableAdapters.sphotTableAdapter().Fill(photos.sphot)
            Dim added As New HashSet(Of String)(From photo In photos.sphot Where Not photo.IsNull("idf") Select photo.idf)
            For Each row As DataRow In ds.Tables(PRODUCT_TABLE).Rows
                row("q") = If(added.Contains(CStr(row("ID"))), CStr(row("ID")), CObj(DBNull.Value))
            Next
            ds.AcceptChanges()
            Return ds
        End Function

        ''' <summary>Writes the students deleted, changed or added in ds back to the school table.</summary>
        Public Sub Savepupils(ByVal ds As DataSet)
            Save(ds)
        End Sub

        ''' <summary>Saves one student's row; an admission number another student holds fails.</summary>
        Public Sub SavePup(ByVal ds As DataSet)
            Save(ds)
        End Sub

        Private Function Fetch(ByVal sql As String, ByVal ParamArray parameters() As SqlCeParameter) As DataSet
            Dim ds As New DataSet()
            Using connection As New SqlCeConnection(connectionString)
                Dim command As New SqlCeCommand(sql, connection)
                For Each parameter As SqlCeParameter In parameters
                    command.Parameters.Add(parameter)
                Next
                Call New SqlCeDataAdapter(command).Fill(ds, PRODUCT_TABLE)
            End Using
            Return ds
        End Function

        ''' <summary>
        ''' Saves the changes of ds's "school" table in one transaction, each row by its original
        ''' admission number. A failure saves nothing and leaves the changes pending.
        ''' </summary>
        Private Sub Save(ByVal ds As DataSet)
            Dim table As DataTable = ds.Tables(PRODUCT_TABLE)
            Dim names As List(Of String) = (From column As DataColumn In table.Columns Select column.ColumnName).ToList()
            Using connection As New SqlCeConnection(connectionString)
                connection.Open()
                Dim transaction As SqlCeTransaction = connection.BeginTransaction()
                Dim adapter As New SqlCeDataAdapter()
                adapter.AcceptChangesDuringUpdate = False
                adapter.InsertCommand = Command("INSERT INTO [school] ([" & String.Join("], [", names) & "]) VALUES (" & String.Join(", ", names.Select(Function(name, i) "@p" & i)) & ")", table, False, connection, transaction)
                adapter.UpdateCommand = Command("UPDATE [school] SET " & String.Join(", ", names.Select(Function(name, i) "[" & name & "] = @p" & i)) & " WHERE [ID] = @key", table, True, connection, transaction)
                adapter.DeleteCommand = Command("DELETE FROM [school] WHERE [ID] = @key", Nothing, True, connection, transaction)
                Try
                    adapter.Update(table)
                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
            table.AcceptChanges()
        End Sub

        ''' <summary>
        ''' A command whose parameters @p0, @p1, ... take the current values of table's columns in
        ''' their order, and @key the row's original admission number.
        ''' </summary>
        Private Shared Function Command(ByVal sql As String, ByVal table As DataTable, ByVal byKey As Boolean, ByVal connection As SqlCeConnection, ByVal transaction As SqlCeTransaction) As SqlCeCommand
            Dim result As New SqlCeCommand(sql, connection)
            result.Transaction = transaction
            If table IsNot Nothing Then
                For i As Integer = 0 To table.Columns.Count - 1
                    Dim type As SqlDbType = If(table.Columns(i).DataType Is GetType(Decimal), SqlDbType.Decimal, SqlDbType.NVarChar)
                    result.Parameters.Add(New SqlCeParameter("@p" & i, type, 0, ParameterDirection.Input, True, 0, 0, table.Columns(i).ColumnName, DataRowVersion.Current, Nothing))
                Next
            End If
            If byKey Then
                result.Parameters.Add(New SqlCeParameter("@key", SqlDbType.Decimal, 0, ParameterDirection.Input, False, 0, 0, "ID", DataRowVersion.Original, Nothing))
            End If
            Return result
        End Function
    End Class
End Namespace
