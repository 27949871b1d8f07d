Imports WindowsApplication1
Imports WindowsApplication1.My
Imports WindowsApplication1.cSupportDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The asset table editor through Form1 and its table adapters, against the stand-in.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The statements run in order, so the tests take the three assets to have IDs 1, 2 and 3. Only
    ''' asset 3 has a custom field and a group membership, and only asset 1 has a GUID and purchase
    ''' time.
    ''' </summary>
    Private Const Rows As String =
        "INSERT INTO dbo.PEOPLE (FIRST_NAME, LAST_NAME) VALUES ('Ada', 'Lovelace');" &
        "INSERT INTO dbo.ASSET (GUID, ID_TYPE, MFG, TAG_NUMBER, DT_PURCHASE, NAME, PENDING_DELETION) VALUES ('6F9619FF-8B86-D011-B42D-00C04FC964FF', 1, 'Dell', 'T1', '2023-03-14 09:30', 'LT-ADA', 0);" &
        "INSERT INTO dbo.ASSET (ID_TYPE, MFG, TAG_NUMBER, NAME, PENDING_DELETION) VALUES (1, 'HP', 'T2', 'PC-ALAN', 0);" &
        "INSERT INTO dbo.ASSET (ID_TYPE, MFG, TAG_NUMBER, NAME, PENDING_DELETION) VALUES (2, 'Brother', 'T3', 'PRN-1', 0);" &
        "INSERT INTO dbo.ASSET_CUSTOM_FIELDS (ID_FIELD, ID_ASSET, DATA) VALUES (109, 3, 'Print room');" &
        "INSERT INTO dbo.ASSET_GROUPS (ID_MEMBER, ID_GROUP) VALUES (3, 10);"

    ''' <summary>
    ''' Field initializers run before the constructor body, so the database exists and the
    ''' connection setting points at it before Form1 is created. xUnit builds a new instance of this
    ''' class for each test, so each test starts from a fresh database holding only Rows.
    ''' </summary>
    Private ReadOnly database As New StandIn(Rows)
    Private ReadOnly form As Form1

    Public Sub New()
        ' Reading the default instance creates the form if none exists. The tests expect the ASSET
        ' table to be filled once the form is shown.
        form = MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing the default instance makes the next test's constructor build a new Form1
        ' instead of reusing one that holds this test's rows. It happens before the database
        ' stops.
        MyProject.Forms.Form1 = Nothing
        database.Dispose()
    End Sub

    Private Shared Function Names(ByVal table As cSupportDataSet.ASSETDataTable) As String()
        Return table.Select(Function(r) r.NAME).ToArray()
    End Function

    ''' <summary>
    ''' The new row is in the Added state with a locally assigned ID until it is saved. Only
    ''' ID_TYPE, TAG_NUMBER, NAME and PENDING_DELETION are set; the other columns are left empty.
    ''' </summary>
    Private Function NewAsset(ByVal name As String) As cSupportDataSet.ASSETRow
        Dim row As cSupportDataSet.ASSETRow = form.CSupportDataSet.ASSET.NewASSETRow()
        row.ID_TYPE = 1
        row.TAG_NUMBER = "T-" & name
        row.NAME = name
        row.PENDING_DELETION = False
        form.CSupportDataSet.ASSET.AddASSETRow(row)
        Return row
    End Function

    <Fact>
    Public Sub StartLoadsEveryAsset()
        Assert.Equal({"LT-ADA", "PC-ALAN", "PRN-1"}, Names(form.CSupportDataSet.ASSET))
        Assert.Equal(New Guid("6F9619FF-8B86-D011-B42D-00C04FC964FF"), form.CSupportDataSet.ASSET.FindByID(1).GUID)
        Assert.Equal(#3/14/2023 9:30:00 AM#, form.CSupportDataSet.ASSET.FindByID(1).DT_PURCHASE)
    End Sub

    <Fact>
    Public Sub SearchRefillsWithMatchingNames()
        ' Wide enough to type in, as the designer made it.
        Assert.Equal(100, form.txtSearch.Width)
        ' Each search refills the table rather than filtering it. A term with no match therefore
        ' leaves the table empty.
        form.txtSearch.Text = "PC"
        form.btnSearch.PerformClick()
        Assert.Equal({"PC-ALAN"}, Names(form.CSupportDataSet.ASSET))
        form.txtSearch.Text = "nothing like it"
        form.btnSearch.PerformClick()
        Assert.Empty(form.CSupportDataSet.ASSET)
    End Sub

    <Fact>
    Public Sub NavigatorMovesThroughTheAssets()
        ' The position text counts from 1 while Position counts from 0. After MoveNext the text is
        ' "2", and MoveLast reaches Position 2 of 3.
        Assert.Equal("of 3", form.BindingNavigatorCountItem.Text)
        form.BindingNavigatorMoveNextItem.PerformClick()
        Assert.Equal("2", form.BindingNavigatorPositionItem.Text)
        form.BindingNavigatorMoveLastItem.PerformClick()
        Assert.Equal(2, form.ASSETBindingSource.Position)
        form.BindingNavigatorMovePreviousItem.PerformClick()
        form.BindingNavigatorMoveFirstItem.PerformClick()
        Assert.Equal(0, form.ASSETBindingSource.Position)
    End Sub

    <Fact>
    Public Sub SaveWritesInsertsUpdatesAndDeletes()
        form.CSupportDataSet.ASSET.FindByID(1).NAME = "LT-ADA-2"
        form.CSupportDataSet.ASSET.FindByID(2).Delete()
        Dim added As cSupportDataSet.ASSETRow = NewAsset("NEW-1")
        form.ASSETBindingNavigatorSaveItem.PerformClick()

        ' The database gives the inserted row the next identity after 3, and the save copies it
        ' back into the row.
        Assert.Equal(4, added.ID)
        Assert.False(form.CSupportDataSet.HasChanges())
        Assert.Equal({"LT-ADA-2", "PRN-1", "NEW-1"}, Names(New ASSETTableAdapter().GetData()))
    End Sub

    <Fact>
    Public Sub UpdateAllDeletesChildRowsBeforeTheirAsset()
        ' With InsertUpdateDelete as the order, the child rows still have to be deleted before
        ' asset 3 so the asset delete succeeds.
        Dim manager As New TableAdapterManager With {
            .ASSETTableAdapter = form.ASSETTableAdapter,
            .ASSET_CUSTOM_FIELDSTableAdapter = New ASSET_CUSTOM_FIELDSTableAdapter(),
            .ASSET_GROUPSTableAdapter = New ASSET_GROUPSTableAdapter(),
            .ASSET_OWNERSTableAdapter = New ASSET_OWNERSTableAdapter(),
            .UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete}
        Dim data As cSupportDataSet = form.CSupportDataSet
        manager.ASSET_CUSTOM_FIELDSTableAdapter.Fill(data.ASSET_CUSTOM_FIELDS)
        data.ASSET_GROUPS.AddASSET_GROUPSRow(data.ASSET.FindByID(3), 10)
        ' AcceptChanges marks the group row Unchanged, matching the row already in the database,
        ' so its later Delete turns into a DELETE rather than a dropped insert.
        data.ASSET_GROUPS.AcceptChanges()
        data.ASSET_OWNERS.AddASSET_OWNERSRow(data.ASSET.FindByID(1), 1)

        data.ASSET_CUSTOM_FIELDS.Single().Delete()
        data.ASSET_GROUPS.Single().Delete()
        data.ASSET.FindByID(3).Delete()
        ' Four writes: the custom-field delete, the group delete, the asset delete and the owner
        ' insert added above.
        Assert.Equal(4, manager.UpdateAll(data))

        Assert.Equal({"LT-ADA", "PC-ALAN"}, Names(New ASSETTableAdapter().GetData()))
        Assert.Equal(0, database.Execute("SELECT COUNT(*) FROM dbo.ASSET_CUSTOM_FIELDS"))
        Assert.Equal(0, database.Execute("SELECT COUNT(*) FROM dbo.ASSET_GROUPS"))
        Assert.Equal(1, database.Execute("SELECT ID_ASSET_OWNERS FROM dbo.ASSET_OWNERS WHERE ID_ASSET = 1"))
    End Sub

    <Fact>
    Public Sub RowChangedSinceLoadingRaisesConcurrencyErrorAndRollsBack()
        ' This changes asset 2 from another connection after the form loaded it, so the form's
        ' update of that row finds no matching original and fails.
        database.Execute("UPDATE dbo.ASSET SET NAME = 'elsewhere' WHERE ID = 2")
        Dim added As cSupportDataSet.ASSETRow = NewAsset("NEW-1")
        form.CSupportDataSet.ASSET.FindByID(2).NAME = "here"

        ' Without a backup the rows keep what the failed writes gave them, and the insert stays pending.
        Assert.Throws(Of DBConcurrencyException)(Sub() form.TableAdapterManager.UpdateAll(form.CSupportDataSet))
        ' The insert runs before the failing update, so the row already holds a server ID. The
        ' transaction is rolled back, and the asset count stays 3.
        Assert.True(added.ID > 0)
        Assert.Equal(DataRowState.Added, added.RowState)
        Assert.Equal("elsewhere", database.Execute("SELECT NAME FROM dbo.ASSET WHERE ID = 2"))
        Assert.Equal(3, database.Execute("SELECT COUNT(*) FROM dbo.ASSET"))

        ' With a backup the DataSet is put back as it was before UpdateAll.
        form.CSupportDataSet.RejectChanges()
        added = NewAsset("NEW-2")
        form.CSupportDataSet.ASSET.FindByID(2).NAME = "here"
        ' The ID is taken before UpdateAll because the backup restores the row with the ID and
        ' Added state it had before the call.
        Dim temporaryID As Integer = added.ID
        form.TableAdapterManager.BackupDataSetBeforeUpdate = True
        Assert.Throws(Of DBConcurrencyException)(Sub() form.TableAdapterManager.UpdateAll(form.CSupportDataSet))
        Dim restored As cSupportDataSet.ASSETRow = form.CSupportDataSet.ASSET.FindByID(temporaryID)
        Assert.Equal(DataRowState.Added, restored.RowState)
        Assert.Equal("here", form.CSupportDataSet.ASSET.FindByID(2).NAME)
        Assert.Equal(3, database.Execute("SELECT COUNT(*) FROM dbo.ASSET"))
    End Sub
End Class
