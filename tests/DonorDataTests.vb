Imports System.Data.SqlClient

' The donor data layer, and the rules that Save rests on: DonorTableAdapter, TableAdapterManager and DonorDBDataSet.
Public Class DonorDataTests

    ''' <summary>
    ''' Insert and Update both return the number of rows they changed. Update takes the eight new
    ''' values first and then the eight values the row is expected to hold now, and it only writes
    ''' when those match the saved row.
    ''' </summary>
    <Fact>
    Public Sub AdapterInsertsReadsUpdatesAndDeletesADonor()
        SetDonors()
        Dim adapter As New DonorTableAdapter()
        ' The street address and contact are passed as Nothing, so the saved row stores them as
        ' null. IsDStAdrNull then reports true instead of the property throwing on read.
        Assert.Equal(1, adapter.Insert("A1", "Ann", Nothing, "Town", "ST", "12345", "1999", Nothing))
        Dim saved = adapter.GetData().FindByDIdno("A1")
        Assert.Equal("Ann", saved.DName)
        Assert.True(saved.IsDStAdrNull())
        ' The original street is given as Nothing to match the null stored by Insert, so the row
        ' is found and the count is 1.
        Assert.Equal(1, adapter.Update("A1", "Anne", "2 Side St", "Town", "ST", "12345", "1999", "Bob", "A1", "Ann", Nothing, "Town", "ST", "12345", "1999", Nothing))
        Assert.Equal("2 Side St", SavedDonors().FindByDIdno("A1").DStAdr)
        ' Delete also matches on every column, so it is given the values that the previous Update
        ' wrote.
        Assert.Equal(1, adapter.Delete("A1", "Anne", "2 Side St", "Town", "ST", "12345", "1999", "Bob"))
        Assert.Empty(SavedIds())
    End Sub

    <Fact>
    Public Sub StaleOriginalValuesChangeNothing()
        SetDonors("D1")
        Dim adapter As New DonorTableAdapter()
        ' The original DName "Stale" differs from the saved "Name D1", so no row matches. The
        ' adapter returns 0 rather than throwing.
        Assert.Equal(0, adapter.Update("D1", "New", "1 Main St", "Town", "ST", "12345", "2001", "Contact D1", "D1", "Stale", "1 Main St", "Town", "ST", "12345", "2001", "Contact D1"))
        ' The street is passed as Nothing while the saved row holds "1 Main St", so this delete
        ' matches nothing.
        Assert.Equal(0, adapter.Delete("D1", "Name D1", Nothing, "Town", "ST", "12345", "2001", "Contact D1"))
        Assert.Equal("Name D1", SavedDonors().FindByDIdno("D1").DName)

        ' The table is read before the next Update renames D1. The row's original values in the
        ' table are then out of date.
        Dim table = adapter.GetData()
        adapter.Update("D1", "Behind", "1 Main St", "Town", "ST", "12345", "2001", "Contact D1", "D1", "Name D1", "1 Main St", "Town", "ST", "12345", "2001", "Contact D1")
        table.FindByDIdno("D1").DCity = "Elsewhere"
        ' Given a whole table, the adapter treats a changed row that updates 0 rows as a conflict
        ' and throws. The city write is therefore lost.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(table))
        Assert.Equal("Town", SavedDonors().FindByDIdno("D1").DCity)
    End Sub

    <Fact>
    Public Sub UpdateAllSavesAddedChangedAndDeletedRowsAndCountsThem()
        SetDonors("D1", "D2", "D3")
        Dim data As New DonorDBDataSet()
        Dim manager As New TableAdapterManager() With {.DonorTableAdapter = New DonorTableAdapter()}
        manager.DonorTableAdapter.Fill(data.Donor)
        data.Donor.AddDonorRow("N1", "New", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        data.Donor.FindByDIdno("D2").DName = "Changed"
        data.Donor.FindByDIdno("D3").Delete()
        ' One added, one changed and one deleted row gives a count of 3.
        Assert.Equal(3, manager.UpdateAll(data))
        ' After a successful save the rows are accepted, so nothing is pending and a second
        ' UpdateAll writes 0 rows.
        Assert.False(data.HasChanges())
        Assert.Equal({"D1", "D2", "N1"}, SavedIds())
        Assert.Equal("Changed", SavedDonors().FindByDIdno("D2").DName)
        Assert.Equal(0, manager.UpdateAll(data))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesInTheOrderItNamesAndAllOrNothing()
        SetDonors("D1")
        Dim data As New DonorDBDataSet()
        Dim manager As New TableAdapterManager() With {.DonorTableAdapter = New DonorTableAdapter()}
        manager.DonorTableAdapter.Fill(data.Donor)
        ' The key change is pending in the dataset only. The database still holds D1 until this
        ' update is written.
        data.Donor.FindByDIdno("D1").DIdno = "X1"
        data.Donor.AddDonorRow("N1", "New", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        data.Donor.AddDonorRow("D1", "Second", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        ' Inserting first meets the D1 that is still saved: the whole call is undone, N1 still to be added.
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Assert.Throws(Of SqlException)(Function() manager.UpdateAll(data))
        Assert.Equal({"D1"}, SavedIds())
        Assert.Equal("Name D1", SavedDonors().FindByDIdno("D1").DName)

        ' Updating first renames D1 to X1, which frees the key for the new D1. The rows left
        ' pending by the failed call then save as 1 update plus 2 inserts, giving 3.
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        Assert.Equal(3, manager.UpdateAll(data))
        Assert.Equal({"D1", "N1", "X1"}, SavedIds())
        Assert.Equal("Second", SavedDonors().FindByDIdno("D1").DName)
    End Sub

    <Fact>
    Public Sub DataSetRefusesAnEmptyOrRepeatedDIdno()
        Dim donors = New DonorDBDataSet().Donor
        ' Both refusals come from the dataset's own column and key rules, raised as the row is
        ' added without reaching the database.
        Assert.Throws(Of NoNullAllowedException)(Function() donors.AddDonorRow(Nothing, "Nobody", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        donors.AddDonorRow("D1", "One", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        Assert.Throws(Of ConstraintException)(Function() donors.AddDonorRow("D1", "Again", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
    End Sub

    <Fact>
    Public Sub RepeatedKeyReachesTheCallerAsSqlException()
        SetDonors("D1")
        Dim adapter As New DonorTableAdapter()
        Dim refused = Assert.Throws(Of SqlException)(Function() adapter.Insert("D1", "Again", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        ' 2627 is the SQL Server error number for a duplicate primary or unique key.
        Assert.Equal(2627, refused.Number)
        ' The adapter stays usable after a refused insert.
        Assert.Equal(1, adapter.Insert("D2", "Next", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.Equal({"D1", "D2"}, SavedIds())
    End Sub

End Class
