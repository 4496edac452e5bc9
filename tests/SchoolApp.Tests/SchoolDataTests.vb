''' <summary>
''' Tests the schoolData data module without any screens, and each test runs on databases reset by
''' deleting the test folder's .sdf files. Students are added the way the new-student button adds
''' them: the blank pupil from GetNewPupil is filled in and saved with SavePup. They are then read
''' back one at a time with GetPup, or all at once with Getpupils and GetStudentDetails. The reset
''' data already holds student 0, so added students start at 1.
''' </summary>
Public Class SchoolDataTests

    ''' <summary>
    ''' Each test here calls this first, so no test sees another test's students.
    ''' </summary>
    Private Shared Function Module1() As SchoolData.schoolData
        TestData.Reset()
        Return New SchoolData.schoolData(TestData.Folder)
    End Function

    ''' <summary>Adds a student through GetNewPupil and SavePup, as the new-student button does.</summary>
    Friend Shared Function AddStudent(ByVal data As SchoolData.schoolData, ByVal name As String, ByVal form As String, ByVal stream As String) As Integer
        Dim ds As DataSet = data.GetNewPupil()
        Dim row As DataRow = ds.Tables("school").Rows(0)
        row("FullName") = name
        row("Form") = form
        row("stream") = stream
        data.SavePup(ds)
        ' The ID is read after the save, so the caller gets whatever ID the saved row ended up
        ' with.
        Return CInt(row("ID"))
    End Function

    <Fact>
    Public Sub NewStudentTakesTheNextFreeNumberAndIsFoundByIt()
        Dim data As SchoolData.schoolData = Module1()
        Assert.Equal(1, AddStudent(data, "JOHN", "F1", "F1EAST"))
        Assert.Equal(2, AddStudent(data, "MARY", "F2", "F2WEST"))
        Assert.Equal("MARY", data.GetPup(2).Tables("school").Rows(0)("FullName"))
        ' A number that no student holds throws ArgumentException.
        Assert.Throws(Of ArgumentException)(Function() data.GetPup(9))
    End Sub

    <Fact>
    Public Sub AnAdmissionNumberThatAnotherStudentHoldsIsRefusedAndNothingIsSaved()
        Dim data As SchoolData.schoolData = Module1()
        AddStudent(data, "JOHN", "F1", "F1EAST")
        AddStudent(data, "MARY", "F1", "F1EAST")
        Dim ds As DataSet = data.GetPup(2)
        ' IDs are Decimal. The rename below shows whether any part of the refused save was
        ' written.
        ds.Tables("school").Rows(0)("ID") = 1D
        ds.Tables("school").Rows(0)("FullName") = "MARIA"
        Assert.ThrowsAny(Of Exception)(Sub() data.SavePup(ds))
        Assert.Equal("MARY", data.GetPup(2).Tables("school").Rows(0)("FullName"))
    End Sub

    <Fact>
    Public Sub ChangedMarksAndDeletedStudentsAreReadBack()
        Dim data As SchoolData.schoolData = Module1()
        AddStudent(data, "JOHN", "F1", "F1EAST")
        AddStudent(data, "MARY", "F1", "F1EAST")
        Dim ds As DataSet = data.GetPup(1)
        ds.Tables("school").Rows(0)("mta") = 67.5D
        data.SavePup(ds)
        Assert.Equal(67.5D, data.GetPup(1).Tables("school").Rows(0)("mta"))

        Dim pupils As DataSet = data.Getpupils()
        pupils.Tables("school").Select("ID = 2")(0).Delete()
        data.Savepupils(pupils)
        ' Reference row 0 stays, the deleted 2 is gone, and the IDs come back in the order 0, 1.
        Assert.Equal({0D, 1D}, From row As DataRow In data.Getpupils().Tables("school").Rows Select CDec(row("ID")))
    End Sub

    <Fact>
    Public Sub DetailsHaveTheTenColumnsOfTheGridAndPastedStudentsAreSaved()
        Dim data As SchoolData.schoolData = Module1()
        Dim pasted As DataSet = data.GetNewStudentDetails()
        Assert.Equal(0, pasted.Tables("school").Rows.Count)
        pasted.Tables("school").Rows.Add(7D, "ANN", "F", "F3", "F3EAST", "KENYA", "MUSIC", "PAUL", "350", "1200")
        data.Savepupils(pasted)

        Dim details As DataTable = data.GetStudentDetails().Tables("school")
        Assert.Equal(10, details.Columns.Count)
        ' Values are compared as text, the Decimal ID included, so they must come back in the same
        ' column order they were pasted in.
        Assert.Equal({"7", "ANN", "F", "F3", "F3EAST", "KENYA", "MUSIC", "PAUL", "350", "1200"}, details.Select("ID = 7")(0).ItemArray.Select(Function(v) CStr(v)))
    End Sub
End Class
