Imports SchoolApp

Public Class DatabaseTests

    <Fact>
    Public Sub AdapterFillsTheSeededRowAndReadsBackWhatItSaved()
        ' Reset runs before the fill so that the row count asserted next depends only on the
        ' seeded data.
        TestData.Reset()
        Dim ds As New Database2DataSet2()
        Dim adapter As New Database2DataSet2TableAdapters.passwTableAdapter()
        ' Fill returns the number of rows it loaded, and the test expects exactly one passw row.
        Assert.Equal(1, adapter.Fill(ds.passw))
        ds.passw(0)("password") = "secret"
        ' Update returns the number of rows written to the database, so the single edited row
        ' gives 1.
        Assert.Equal(1, adapter.Update(ds.passw))

        Dim again As New Database2DataSet2()
        ' A new data set is filled so the assertion reads the stored value and not the edited row
        ' still in memory.
        adapter.Fill(again.passw)
        Assert.Equal("secret", again.passw(0)("password"))
    End Sub

    <Fact>
    Public Sub ManagerSavesAddedChangedAndDeletedRowsInOneTransaction()
        TestData.Reset()
        Dim ds As New Database3DataSet2()
        Dim adapter As New Database3DataSet2TableAdapters.verperfTableAdapter()
        Dim manager As New Database3DataSet2TableAdapters.TableAdapterManager() With {.verperfTableAdapter = adapter}
        adapter.Fill(ds.verperf)
        ' Two new rows keyed "5" and "6" mean two inserts, so the first UpdateAll reports 2.
        For Each adm As String In {"5", "6"}
            Dim row As DataRow = ds.verperf.NewRow()
            row("ik1") = adm
            ds.verperf.Rows.Add(row)
        Next
        Assert.Equal(2, manager.UpdateAll(ds))
        adapter.Fill(ds.verperf)
        ds.verperf.Select("ik1 = '5'")(0)("ik4") = "JANE"
        ds.verperf.Select("ik1 = '6'")(0).Delete()
        ' One changed row and one deleted row again add up to 2 rows saved.
        Assert.Equal(2, manager.UpdateAll(ds))

        Dim again As New Database3DataSet2()
        adapter.Fill(again.verperf)
        ' Row "0" was stored before the test began and "6" was deleted, which leaves "0" and "5".
        Assert.Equal({"0", "5"}, From row In again.verperf Select CStr(row("ik1")))
        Assert.Equal("JANE", again.verperf.Select("ik1 = '5'")(0)("ik4"))
    End Sub
End Class
