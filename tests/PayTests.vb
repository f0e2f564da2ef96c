Imports test1dno.basicPayDataSetTableAdapters

' The test1dno window and the pay data layer, in test1dno and in its copy in test1dnoData.
Public Class PayTests

    <Fact>
    Public Sub Test1dnoListsEveryPayRecordInItsGrid()
        ClearPay()
        Dim adapter As New payTableAdapter()
        ' P1 is hourly, with pay per hour and hours but no salary. P2 has only a salary.
        adapter.Insert("P1", "Ann", "H", 12.5D, 40S, Nothing)
        adapter.Insert("P2", "Bob", "S", Nothing, Nothing, 52000.75D)
        Using window = Shown(Of test1dno.Form1)()
            Dim grid = Find(Of DataGridView)(window, "DataGridView1")
            Assert.Equal("P1", grid.Rows(0).Cells(0).Value)
            ' Cell values come back boxed, so they are converted before being compared with the
            ' inserted decimal and short.
            Assert.Equal(12.5D, CDec(grid.Rows(0).Cells(3).Value))
            Assert.Equal(40S, CShort(grid.Rows(0).Cells(4).Value))
            Assert.Equal(52000.75D, CDec(grid.Rows(1).Cells(5).Value))
            ' A null column reaches the grid cell as DBNull.
            Assert.IsType(Of DBNull)(grid.Rows(1).Cells(4).Value)
        End Using
    End Sub

    <Fact>
    Public Sub PayAdapterInsertsReadsUpdatesAndDeletesWithDecimalsAndNulls()
        ClearPay()
        Dim adapter As New payTableAdapter()
        Assert.Equal(1, adapter.Insert("P1", "Ann", "H", 12.5D, 40S, Nothing))
        ' The server refuses the longer idno "P2345" with a SqlException, and no row is kept.
        Assert.Throws(Of SqlClient.SqlException)(Function() adapter.Insert("P2345", "Longer than idno", Nothing, Nothing, Nothing, Nothing))
        Dim saved = adapter.GetData().FindByidno("P1")
        Assert.Equal(12.5D, saved.payperhr)
        Assert.Equal(40S, saved.hours)
        Assert.True(saved.IssalaryNull())
        ' The original payperhr is 12.75 against a saved 12.5, so nothing matches. Decimal columns
        ' are compared exactly.
        Assert.Equal(0, adapter.Update("P1", "Ann", "S", Nothing, Nothing, 1234.56D, "P1", "Ann", "H", 12.75D, 40S, Nothing))
        Assert.Equal(1, adapter.Update("P1", "Ann", "S", Nothing, Nothing, 1234.56D, "P1", "Ann", "H", 12.5D, 40S, Nothing))
        Assert.Equal(1234.56D, adapter.GetData().FindByidno("P1").salary)
        Assert.Equal(1, adapter.Delete("P1", "Ann", "S", Nothing, Nothing, 1234.56D))
        ' A count of 0 also shows that the refused P2345 was never stored.
        Assert.Equal(0, adapter.GetData().Count)
    End Sub

    <Fact>
    Public Sub CopyOfThePayDataLayerInTest1dnoDataWorksAlike()
        ClearPay()
        ' The copy is loaded from test1dnoData's own build output, four folders up from the test
        ' binaries.
        Dim copy = Reflection.Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "test1dnoData", "bin", "Debug", "net48", "test1dnoData.dll"))
        ' Without this, the copy's settings class would not get the test connection string.
        UseTestSettings(copy.GetType("test1dno.My.MySettings"))
        Dim adapter As Object = Activator.CreateInstance(copy.GetType("test1dno.basicPayDataSetTableAdapters.payTableAdapter"))
        ' Calls on the Object variable are late-bound, since the copy's adapter type is not
        ' referenced at compile time.
        Assert.Equal(1, adapter.Insert("C1", "Cy", "H", 9.25D, 8S, Nothing))
        ' The row written by the copy is read back through test1dno's adapter, so both reach the
        ' same pay table.
        Assert.Equal(9.25D, New payTableAdapter().GetData().FindByidno("C1").payperhr)
        Assert.Equal(1, adapter.Delete("C1", "Cy", "H", 9.25D, 8S, Nothing))
    End Sub

End Class
