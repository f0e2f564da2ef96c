' The DonorMisc1 and DonorMisc2 windows against the test DonorDB.
Public Class DonorWindowsTests

    <Fact>
    Public Sub DonorMisc1LoadsEveryDonorIntoItsGridAndBoxes()
        SetDonors("D1", "D2", "D3")
        Using window = Shown(Of DonorMisc1.Form1)()
            Dim grid = Find(Of DataGridView)(window, "DonorDataGridView")
            ' Each of the three saved donors appears as one grid row, in DIdno order.
            Assert.Equal(3, grid.Rows.Count)
            Assert.Equal({"D1", "D2", "D3"}, Enumerable.Range(0, 3).Select(Function(i) CStr(grid.Rows(i).Cells(0).Value)))
            ' Before any navigation the boxes show the first donor, the same row the grid starts
            ' on.
            Assert.Equal("D1", Find(Of TextBox)(window, "DIdnoTextBox").Text)
            Assert.Equal("Contact D1", Find(Of TextBox)(window, "DContactTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DonorMisc1NavigatorMovesGridAndBoxes()
        SetDonors("D1", "D2", "D3")
        Using window = Shown(Of DonorMisc1.Form1)()
            ' The grid and the boxes share one binding, so moving the navigator moves both.
            Click(window, "BindingNavigatorMoveNextItem")
            ' DIdnoTextBox1 is a second box bound to DIdno alongside DIdnoTextBox.
            Assert.Equal("D2", Find(Of TextBox)(window, "DIdnoTextBox1").Text)
            Assert.Equal(1, Find(Of DataGridView)(window, "DonorDataGridView").CurrentCell.RowIndex)
            Click(window, "BindingNavigatorMoveLastItem")
            Assert.Equal("Name D3", Find(Of TextBox)(window, "DNameTextBox").Text)
            Assert.Equal(2, Find(Of DataGridView)(window, "DonorDataGridView").CurrentCell.RowIndex)
        End Using
    End Sub

    <Fact>
    Public Sub DonorMisc1SavesAddedChangedAndDeletedDonors()
        AssertSavesAddedChangedAndDeletedDonors(Of DonorMisc1.Form1)()
    End Sub

    <Fact>
    Public Sub DonorMisc1AddsTheFirstDonorToAnEmptyDatabase()
        SetDonors()
        Using window = Shown(Of DonorMisc1.Form1)()
            ' With no donors, Add new creates the only row, and typing a DIdno gives it the key
            ' the table requires.
            Click(window, "BindingNavigatorAddNewItem")
            Type(window, "DIdnoTextBox1", "F1")
            Click(window, "DonorBindingNavigatorSaveItem")
        End Using
        ' The count is read after the window is disposed, so the save must have reached DonorDB
        ' while the window was open.
        Assert.Equal({"F1"}, SavedIds())
    End Sub

    <Fact>
    Public Sub DonorMisc2LoadsEveryDonorIntoItsBoxes()
        SetDonors("D1", "D2")
        Using window = Shown(Of DonorMisc2.Form1)()
            ' The navigator's binding source holds one item per saved donor.
            Assert.Equal(2, Source(window).Count)
            Assert.Equal("D1", Find(Of TextBox)(window, "DIdnoTextBox").Text)
            Assert.Equal("Town", Find(Of TextBox)(window, "DCityTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DonorMisc2NavigatorMovesTheBoxes()
        SetDonors("D1", "D2", "D3")
        Using window = Shown(Of DonorMisc2.Form1)()
            ' Moving last and then previous from three donors lands on D2.
            Click(window, "BindingNavigatorMoveLastItem")
            Assert.Equal("D3", Find(Of TextBox)(window, "DIdnoTextBox").Text)
            Click(window, "BindingNavigatorMovePreviousItem")
            Assert.Equal("Name D2", Find(Of TextBox)(window, "DNameTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DonorMisc2SavesAddedChangedAndDeletedDonors()
        ' The same add, change, delete and save steps used for DonorMisc1 are run against this
        ' window.
        AssertSavesAddedChangedAndDeletedDonors(Of DonorMisc2.Form1)()
    End Sub

End Class
