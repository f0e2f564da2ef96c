Imports test1dno.basicPayDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' What the tests share: the rows they put in the test databases through the programs' own adapters,
' and the programs' windows, shown and worked as a user would.
Module Fixtures

    Sub New()
        UseTestSettings(Reflection.Assembly.Load("App").GetType("My.MySettings"))
        UseTestSettings(GetType(payTableAdapter).Assembly.GetType("test1dno.My.MySettings"))
    End Sub

    ' The test host has no entry assembly, so Mono's settings provider can't find Tests.dll.config:
    ' its applicationSettings are handed to the settings class, as the provider does for a program.
    Sub UseTestSettings(settingsClass As Type)
        Dim settings = CType(settingsClass.GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/" & settingsClass.FullName), Configuration.ClientSettingsSection)
        For Each setting As Configuration.SettingElement In section.Settings
            settings(setting.Name) = setting.Value.ValueXml.InnerText
        Next
    End Sub

    Sub SetDonors(ParamArray ids As String())
        Dim adapter As New DonorTableAdapter()
        adapter.Update(AllDeleted(adapter.GetData()))
        For Each id In ids
            adapter.Insert(id, "Name " & id, "1 Main St", "Town", "ST", "12345", "2001", "Contact " & id)
        Next
    End Sub

    Function SavedDonors() As DonorDBDataSet.DonorDataTable
        Return New DonorTableAdapter().GetData()
    End Function

    Function SavedIds() As String()
        Return SavedDonors().Select(Function(row) row.DIdno).OrderBy(Function(id) id).ToArray()
    End Function

    Sub ClearPay()
        Dim adapter As New payTableAdapter()
        adapter.Update(AllDeleted(adapter.GetData()))
    End Sub

    ' Marks every row of the table deleted, for its adapter's Update to remove them.
    Function AllDeleted(Of T As DataTable)(table As T) As T
        For Each row As DataRow In table.Rows
            row.Delete()
        Next
        Return table
    End Function

    Function Shown(Of T As {Form, New})() As T
        Dim window As New T()
        window.Show()
        Application.DoEvents()
        Return window
    End Function

    Function Find(Of T As Control)(window As Form, name As String) As T
        Return CType(window.Controls.Find(name, True)(0), T)
    End Function

    Function Source(window As Form) As BindingSource
        Return Find(Of BindingNavigator)(window, "DonorBindingNavigator").BindingSource
    End Function

    Sub Click(window As Form, item As String)
        Find(Of BindingNavigator)(window, "DonorBindingNavigator").Items(item).PerformClick()
        Application.DoEvents()
    End Sub

    ' Types into a box and leaves it, so that its binding writes the text to the donor.
    Sub Type(window As Form, box As String, text As String)
        Dim typedInto = Find(Of TextBox)(window, box)
        typedInto.Text = text
        typedInto.DataBindings("Text").WriteValue()
    End Sub

    ' Deletes D3, the last donor, adds N1 and N2, renames D2 and clicks Save, all through the window's
    ' navigator and boxes; then DonorDB holds exactly that.
    Sub AssertSavesAddedChangedAndDeletedDonors(Of T As {Form, New})()
        SetDonors("D1", "D2", "D3")
        Using window = Shown(Of T)()
            AddChangeDeleteAndSave(window)
        End Using
        Assert.Equal({"D1", "D2", "N1", "N2"}, SavedIds())
        Assert.Equal("Changed", SavedDonors().FindByDIdno("D2").DName)
    End Sub

    Sub AddChangeDeleteAndSave(window As Form)
        Click(window, "BindingNavigatorMoveLastItem")
        Click(window, "BindingNavigatorDeleteItem")
        For Each id In {"N1", "N2"}
            Click(window, "BindingNavigatorAddNewItem")
            Click(window, "BindingNavigatorMoveLastItem") ' Mono's Add new stays on the current donor
            Type(window, "DIdnoTextBox", id)
        Next
        Click(window, "BindingNavigatorMoveFirstItem")
        Click(window, "BindingNavigatorMoveNextItem")
        Type(window, "DNameTextBox", "Changed")
        Click(window, "DonorBindingNavigatorSaveItem")
    End Sub

End Module
