Imports WindowsApplication1
Imports WindowsApplication1.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Asset Batch Updater through frmMain, its default instance and its adapter, against the stand-in.</summary>
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' Rows get IDs in insert order, as the tests assume. Asset 1 has owner 1, a purchase date and
    ''' field 109 'Research'. Asset 2 has no owner and no custom row. Asset 3 has no location or
    ''' purchase date and field 109 'Finance'. The tests read field 109 as Department.
    ''' </summary>
    Private Const Rows As String =
        "INSERT INTO dbo.PEOPLE (FIRST_NAME, LAST_NAME) VALUES ('Ada', 'Lovelace');" &
        "INSERT INTO dbo.ASSET (ID_TYPE, MFG, MODEL, LOCATION, TAG_NUMBER, DT_PURCHASE, NAME, PENDING_DELETION) VALUES (1, 'Dell', 'Latitude', 'B1', 'T1', '2023-03-14', 'LT-1', 0);" &
        "INSERT INTO dbo.ASSET (ID_TYPE, MFG, MODEL, LOCATION, TAG_NUMBER, DT_PURCHASE, NAME, PENDING_DELETION) VALUES (1, 'HP', 'EliteDesk', 'B2', 'T2', '2021-09-01', 'PC-2', 0);" &
        "INSERT INTO dbo.ASSET (ID_TYPE, MFG, MODEL, TAG_NUMBER, NAME, PENDING_DELETION) VALUES (2, 'Dell', 'OptiPlex', 'T3', 'PC-3', 0);" &
        "INSERT INTO dbo.ASSET_OWNERS (ID_ASSET, ID_ASSET_OWNERS) VALUES (1, 1);" &
        "INSERT INTO dbo.ASSET_CUSTOM_FIELDS (ID_FIELD, ID_ASSET, DATA) VALUES (109, 1, 'Research');" &
        "INSERT INTO dbo.ASSET_CUSTOM_FIELDS (ID_FIELD, ID_ASSET, DATA) VALUES (109, 3, 'Finance');"

    ''' <summary>
    ''' Field initializers run before the constructor body, so the database is ready before frmMain
    ''' is shown and loads. xUnit builds a new instance of this class for each test, and with it a
    ''' new database.
    ''' </summary>
    Private ReadOnly database As New StandIn(Rows)
    Private ReadOnly form As frmMain

    Public Sub New()
        ' Showing the default instance is enough to fill the grid: the first test asserts on
        ' loaded rows without any further call.
        form = MyProject.Forms.frmMain
        form.Show()
    End Sub

    ''' <summary>
    ''' Assigning Nothing to a My.Forms default instance disposes it, so the next test gets new
    ''' forms. They are cleared before the database is disposed, which leaves no form from this test
    ''' to outlive it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.frmAdvFilter = Nothing
        MyProject.Forms.frmUpdate = Nothing
        MyProject.Forms.frmMain = Nothing
        database.Dispose()
    End Sub

    ''' <summary>Answers the next message boxes with the given buttons and returns their texts.</summary>
    Private Shared Function Answer(ByVal action As Action, ByVal ParamArray replies As DialogResult()) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                                           box.DialogResult = replies(texts.Count - 1)
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Reads the grid in display order, so the result reflects the current filter and sort.
    ''' </summary>
    Private Function ShownIDs() As Integer()
        Return form.ASSETDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CInt(r.Cells("AssetID").Value)).ToArray()
    End Function

    <Fact>
    Public Sub StartLoadsEveryAssetWithOwnerAndCustomFields()
        Assert.Equal({1, 2, 3}, ShownIDs())
        Assert.Equal("Records: 3", form.lblCount.Text)
        Assert.Equal("Dirty: 0", form.lblEditedCount.Text)
        Assert.Equal("Filter: ", form.lblFilter.Text)
        Dim first As cSupportDataSet.ASSETRow = form.CSupportDataSet.ASSET.FindByID(1)
        Assert.Equal("Ada Lovelace", first.Owner)
        Assert.Equal("Research", first.Department)
        Assert.Equal(#3/14/2023#, first.DT_PURCHASE)
        ' No owner and no custom row for that field: both null.
        Assert.True(form.CSupportDataSet.ASSET.FindByID(2).IsOwnerNull())
        Assert.True(form.CSupportDataSet.ASSET.FindByID(2).IsDepartmentNull())
    End Sub

    <Fact>
    Public Sub QuickSearchKeepsRowsWhereAnyColumnMatches()
        ' Wide enough to type in, as the designer made it.
        Assert.Equal(100, form.txtSearch.Width)
        ' Lower-case text finds 'Finance' in asset 3's Department, so the quick search ignores
        ' case.
        form.txtSearch.Text = "finance"
        form.btnSearch.PerformClick()
        Assert.Equal({3}, ShownIDs())
        Assert.Equal("Records: 1", form.lblCount.Text)
        Assert.StartsWith("Filter: Owner LIKE '%finance%' OR ", form.lblFilter.Text)

        ' An apostrophe must not break the filter expression: it gives no rows rather than an
        ' error.
        form.txtSearch.Text = "O'Brien"
        form.btnSearch.PerformClick()
        Assert.Empty(ShownIDs())

        ' Wildcards and brackets in the text match themselves.
        form.CSupportDataSet.ASSET.FindByID(2).COMMENTS = "50% off [sale]*"
        form.txtSearch.Text = "50% off [sale]*"
        form.btnSearch.PerformClick()
        Assert.Equal({2}, ShownIDs())
    End Sub

    <Fact>
    Public Sub AdvancedFilterOkStoresTheChoicesAndCancelKeepsThem()
        Dim dialog As frmAdvFilter = MyProject.Forms.frmAdvFilter
        dialog.Show()
        ' The row is found by its field name, so this does not depend on the order of the dialog's
        ' rows.
        Dim manufacturer As DataGridViewRow = dialog.dgvAdvFilter.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("colFieldName").Value) = "Manufacturer")
        manufacturer.Cells("colUseFilter").Value = True
        manufacturer.Cells("colValue").Value = "Dell"
        dialog.btnOk.PerformClick()
        Assert.True(form.FieldsCollection("Manufacturer").UseAdvFilter)
        ' Only assets 1 and 3 have MFG 'Dell'.
        Assert.Equal({1, 3}, ShownIDs())

        ' Fetched again from My.Forms, which gives a new instance if the first one was disposed
        ' when it closed.
        dialog = MyProject.Forms.frmAdvFilter
        dialog.Show()
        ' The stored choice shows checked: row 2 is Manufacturer.
        Assert.Equal(Of Object)(True, dialog.dgvAdvFilter.Rows(2).Cells("colUseFilter").Value)
        ' Row 0 is Owner; after Cancel it stays unused and the shown rows stay those of the
        ' Manufacturer filter.
        dialog.dgvAdvFilter.Rows(0).Cells("colUseFilter").Value = True
        dialog.btnCancel.PerformClick()
        Assert.False(form.FieldsCollection("Owner").UseAdvFilter)
        Assert.Equal({1, 3}, ShownIDs())
    End Sub

    <Fact>
    Public Sub AdvancedFilterDateEmptyAndNotBranches()
        ' Clears every field first, so each call applies exactly one filter, then runs
        ' DoAdvancedFilter directly without the dialog.
        Dim filter = Function(field As String, value As String, invert As Boolean) As Integer()
                         For Each f As Field In form.FieldsCollection
                             f.UseAdvFilter = False
                         Next
                         Dim chosen As Field = form.FieldsCollection(field)
                         chosen.UseAdvFilter = True
                         chosen.AdvFilterValue = value
                         chosen.AdvFilterInvert = invert
                         form.DoAdvancedFilter()
                         Return ShownIDs()
                     End Function
        Assert.Equal({1}, filter("Purchase Date", "2023-03-14", False))
        ' Inverting a date leaves out asset 3, whose date is null: {2}, not {2, 3}.
        Assert.Equal({2}, filter("Purchase Date", "2023-03-14", True))
        ' An empty value matches the null column, so it picks asset 3 alone.
        Assert.Equal({3}, filter("Purchase Date", "", False))
        Assert.Equal({1, 2}, filter("Purchase Date", "", True))
        Assert.Equal({3}, filter("Location", "", False))
        Assert.Equal({1, 2}, filter("Location", "", True))
        ' The value works as a LIKE pattern: 'Elite%' matches 'EliteDesk'.
        Assert.Equal({2}, filter("Model", "Elite%", False))
        Assert.Equal({1, 3}, filter("Model", "Elite%", True))

        ' A bad date is reported and that field left out, so the others still apply.
        filter("Model", "Opti%", False)
        form.FieldsCollection("Purchase Date").UseAdvFilter = True
        form.FieldsCollection("Purchase Date").AdvFilterValue = "not a date"
        ' One OK answers the single error box; the Model filter still runs and keeps asset 3.
        Dim texts As List(Of String) = Answer(Sub() form.DoAdvancedFilter(), DialogResult.OK)
        Assert.Equal({"Cannot convert filter value (not a date) to date."}, texts)
        Assert.Equal({3}, ShownIDs())
    End Sub

    ''' <summary>
    ''' Single throws if the asset is not shown, so callers must not have filtered it out.
    ''' </summary>
    Private Function GridRow(ByVal id As Integer) As DataGridViewRow
        Return form.ASSETDataGridView.Rows.Cast(Of DataGridViewRow).Single(Function(r) CInt(r.Cells("AssetID").Value) = id)
    End Function

    <Fact>
    Public Sub SaveWritesEditedRowsAndShowsOnlyThem()
        Assert.Equal({"No records have been changed."}, Answer(Sub() form.ASSETBindingNavigatorSaveItem.PerformClick(), DialogResult.OK))

        GridRow(1).Cells("MODEL").Value = "Latitude 7440"
        GridRow(1).Cells("Department").Value = "Labs"
        ' Asset 3 has no purchase date: its standard fields are not saved, its custom ones are.
        GridRow(3).Cells("MODEL").Value = "Changed"
        GridRow(3).Cells("Department").Value = "Audit"
        ' Four cells changed in two rows: the count is of rows, not cells.
        Assert.Equal("Dirty: 2", form.lblEditedCount.Text)

        ' The first box asks to confirm and gets Yes; the second reports the result and gets OK,
        ' hence texts(1).
        Dim texts As List(Of String) = Answer(Sub() form.ASSETBindingNavigatorSaveItem.PerformClick(), DialogResult.Yes, DialogResult.OK)
        ' One asset record (asset 1) and two custom records (assets 1 and 3), since asset 3 has no
        ' purchase date.
        Assert.Equal("Successfully updated 1 asset record(s) and 2 custom record(s).", texts(1))
        Assert.Equal({1, 3}, ShownIDs())
        Assert.Equal("Filter: ID IN (1,3)", form.lblFilter.Text)
        Assert.Equal("Dirty: 0", form.lblEditedCount.Text)
        Assert.Equal("Latitude 7440", form.CSupportDataSet.ASSET.FindByID(1).MODEL)
        Assert.Equal("Labs", form.CSupportDataSet.ASSET.FindByID(1).Department)
        ' Asset 3's model edit was never written, and the reload after saving shows the stored
        ' 'OptiPlex' again.
        Assert.Equal("OptiPlex", form.CSupportDataSet.ASSET.FindByID(3).MODEL)
        Assert.Equal("Audit", form.CSupportDataSet.ASSET.FindByID(3).Department)
    End Sub

    <Fact>
    Public Sub CustomFieldWithoutARowIsNotSaved()
        Assert.Equal(0, form.ASSETTableAdapter.Update_Custom("Room 9", 2, 108))
        Assert.Equal(1, form.ASSETTableAdapter.Update_Custom("Room 9", 1, 109))
        Assert.Equal("Room 9", database.Execute("SELECT DATA FROM dbo.ASSET_CUSTOM_FIELDS WHERE ID_ASSET = 1 AND ID_FIELD = 109"))
        Assert.Equal(0, database.Execute("SELECT COUNT(*) FROM dbo.ASSET_CUSTOM_FIELDS WHERE ID_ASSET = 2"))
    End Sub

    <Fact>
    Public Sub BatchUpdateSetsTheValueInEveryShownRow()
        ' The suggestions file autocomplete.txt is read and written in the current directory, so a
        ' new temporary folder makes each run start without it.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        ' Before any value is saved there is no suggestions file, and the dialog still opens.
        form.btnUpdate.PerformClick()
        Assert.True(MyProject.Forms.frmUpdate.Visible)
        MyProject.Forms.frmUpdate.Close()
        File.WriteAllText(Path.Combine(folder, "autocomplete.txt"), "Latitude" & vbNewLine)

        GridRow(2).Cells("MODEL").Value = "Unsaved"
        ' A pending edit blocks the batch update; the refresh that follows throws it away.
        Assert.Equal({"There are unsaved changes. You must save (or abandon) your changes before performing another update."}, Answer(Sub() form.btnUpdate.PerformClick(), DialogResult.OK))
        form.btnRefreshData.PerformClick()

        ' 'Dell' shows assets 1 and 3, which is why the dialog counts 2 records.
        form.txtSearch.Text = "Dell"
        form.btnSearch.PerformClick()
        form.btnUpdate.PerformClick()
        Dim dialog As frmUpdate = MyProject.Forms.frmUpdate
        Assert.Equal(2, dialog.SelectedRecordsCount)
        Assert.DoesNotContain("Name", dialog.cmbFields.Items.Cast(Of String))
        Assert.DoesNotContain("Owner", dialog.cmbFields.Items.Cast(Of String))
        Assert.Contains("Latitude", dialog.txtNewValue.AutoCompleteCustomSource.Cast(Of String))

        dialog.cmbFields.Text = "Purchase Date"
        dialog.txtNewValue.Text = "soon"
        ' A bad date is refused before any row is touched, so nothing is marked dirty.
        Assert.Equal({"The value entered (soon) is not a date."}, Answer(Sub() dialog.btnOk.PerformClick(), DialogResult.OK))
        Assert.Equal("Dirty: 0", form.lblEditedCount.Text)
        dialog.cmbFields.Text = "Colour"
        Assert.Equal({"The field entered (Colour) is not in the list."}, Answer(Sub() dialog.btnOk.PerformClick(), DialogResult.Yes))

        dialog.cmbFields.Text = "Model"
        dialog.txtNewValue.Text = "Precision"
        ' After Yes both shown rows get the value and become dirty, and the value is added to the
        ' suggestions file.
        Assert.Equal({"Update 2 records?"}, Answer(Sub() dialog.btnOk.PerformClick(), DialogResult.Yes))
        Assert.Equal("Dirty: 2", form.lblEditedCount.Text)
        Assert.Equal({"Precision", "Precision"}, form.ASSETDataGridView.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("MODEL").Value)))
        Assert.Contains("Precision", File.ReadAllLines(Path.Combine(folder, "autocomplete.txt")))

        ' Yes confirms the save and OK closes the result box. Asset 3 again has no purchase date,
        ' so its model stays 'OptiPlex' in the database.
        Answer(Sub() form.ASSETBindingNavigatorSaveItem.PerformClick(), DialogResult.Yes, DialogResult.OK)
        Assert.Equal("Precision", database.Execute("SELECT MODEL FROM dbo.ASSET WHERE ID = 1"))
        Assert.Equal("OptiPlex", database.Execute("SELECT MODEL FROM dbo.ASSET WHERE ID = 3"))

        ' With no row shown a confirmed update changes nothing.
        form.txtSearch.Text = "Lenovo"
        form.btnSearch.PerformClick()
        form.btnUpdate.PerformClick()
        dialog = MyProject.Forms.frmUpdate
        dialog.cmbFields.Text = "Model"
        dialog.txtNewValue.Text = "Precision"
        ' The confirmation still appears, with 0 records, and nothing is marked dirty.
        Assert.Equal({"Update 0 records?"}, Answer(Sub() dialog.btnOk.PerformClick(), DialogResult.Yes))
        Assert.Equal("Dirty: 0", form.lblEditedCount.Text)
    End Sub

    <Fact>
    Public Sub ReloadRefillsFromTheDatabaseAndClearsTheFilter()
        form.txtSearch.Text = "HP"
        form.btnSearch.PerformClick()
        ' The change is made behind the form's back, so only a real reload can show it.
        database.Execute("UPDATE dbo.ASSET SET MODEL = 'ProDesk' WHERE ID = 2")
        form.btnRefreshData.PerformClick()
        ' The refresh also clears the 'HP' search, bringing back all three rows and an empty
        ' filter label.
        Assert.Equal({1, 2, 3}, ShownIDs())
        Assert.Equal("Filter: ", form.lblFilter.Text)
        Assert.Equal("ProDesk", form.CSupportDataSet.ASSET.FindByID(2).MODEL)
    End Sub

    <Fact>
    Public Sub OpenAssetWithoutAUrlHandlerReportsTheError()
        Dim path As String = Environment.GetEnvironmentVariable("PATH")
        ' With PATH pointing only at the temp folder, the browser cannot be found, so its launch
        ' fails and the error box appears. The Finally block restores PATH for the tests that
        ' follow.
        Environment.SetEnvironmentVariable("PATH", IO.Path.GetTempPath())
        Try
            ' Makes asset 2 the current row, the one that mnuOpenAsset acts on.
            form.ASSETDataGridView.CurrentCell = GridRow(2).Cells("AssetID")
            Dim texts As List(Of String) = Answer(Sub() form.mnuOpenAsset.PerformClick(), DialogResult.OK)
            Assert.StartsWith("Error opening iexplore.exe. ", Assert.Single(texts))
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
