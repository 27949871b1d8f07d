''' <summary>
''' Loads the asset table into a data-bound grid, narrows it with a quick text search, an advanced
''' per-field filter or a list of IDs, and writes edited rows back through the table adapter's
''' update queries. The two lists built at load drive this: saving reads the id/column pairs in
''' CustomFieldsCollection, and DoAdvancedFilter reads the filter settings held on each entry of
''' FieldsCollection. Each path that changes the data or the filter rewrites the count and filter
''' labels and ends with CountEditedRecords, which shows how many ASSET rows differ from what was
''' loaded. BatchUpdate writes one value into every shown row, and those rows reach the database
''' only when the user saves.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Each item is a two-string array: index 0 is the custom field id passed to Update_Custom, and
    ''' index 1 is the ASSET column holding that field's value.
    ''' </summary>
    Public CustomFieldsCollection As New Collection
    ''' <summary>
    ''' Keyed by display text, so a duplicate key makes Add throw; DoAdvancedFilter iterates it As
    ''' Field, so every item must be castable to Field.
    ''' </summary>
    Public FieldsCollection As New Collection

    ''' <summary>
    ''' True only after DoAdvancedFilter set the current filter; each other filter path sets it back
    ''' to False.
    ''' </summary>
    Private isAdvFiltered As Boolean = False
    ''' <summary>
    ''' Raised while BatchUpdate writes cells, so the CellValueChanged handler skips a recount per
    ''' cell and one count runs after the loop.
    ''' </summary>
    Private isBatchUpdate As Boolean = False

    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Writes each form still open after this one closes to debug output.
        For Each f As Object In Application.OpenForms
            Debug.WriteLine(f.ToString & " is still open.")
        Next f
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Under Mono the tool strip lays an empty text box out at its text's width; a minimum keeps the designer's 100 pixels.
        txtSearch.TextBox.MinimumSize = New Size(100, 0)

        ' Custom field ids and columns here must match the CustomField entries added below, since
        ' saving uses this list and filtering uses the other.
        CustomFieldsCollection.Add(New String() {"52", "ITSCustomNumber"})
        CustomFieldsCollection.Add(New String() {"54", "TypeConfigNumber"})
        CustomFieldsCollection.Add(New String() {"57", "RequestNumber"})
        CustomFieldsCollection.Add(New String() {"103", "TINotes"})
        CustomFieldsCollection.Add(New String() {"104", "TIPurchaseDate"})
        CustomFieldsCollection.Add(New String() {"105", "TIUser"})
        CustomFieldsCollection.Add(New String() {"106", "TIDept"})
        CustomFieldsCollection.Add(New String() {"107", "DateRetired"})
        CustomFieldsCollection.Add(New String() {"108", "RoomNumber"})
        CustomFieldsCollection.Add(New String() {"109", "Department"})
        CustomFieldsCollection.Add(New String() {"114", "VicePresident"})
        CustomFieldsCollection.Add(New String() {"115", "RefreshCycle"})
        CustomFieldsCollection.Add(New String() {"119", "IsRetired"})

        FieldsCollection.Add(New Field("Owner", "Owner"), "Owner")
        FieldsCollection.Add(New Field("Name", "AssetName"), "Name")
        FieldsCollection.Add(New Field("Manufacturer", "MFG"), "Manufacturer")
        FieldsCollection.Add(New Field("Model", "MODEL"), "Model")
        FieldsCollection.Add(New Field("Location", "AssetLocation"), "Location")
        FieldsCollection.Add(New Field("Serial Number", "SERIAL_NUMBER"), "Serial Number")
        FieldsCollection.Add(New Field("Tag Number", "TAG_NUMBER"), "Tag Number")
        FieldsCollection.Add(New Field("Purchase Date", "DT_PURCHASE"), "Purchase Date")
        FieldsCollection.Add(New Field("Comments", "COMMENTS"), "Comments")
        FieldsCollection.Add(New CustomField(106, "TIDept", "TIDept"), "TIDept")
        FieldsCollection.Add(New CustomField(103, "TINotes", "TINotes"), "TINotes")
        FieldsCollection.Add(New CustomField(104, "TIPurchaseDate", "TIPurchaseDate"), "TIPurchaseDate")
        FieldsCollection.Add(New CustomField(105, "TIUser", "TIUser"), "TIUser")
        FieldsCollection.Add(New CustomField(52, "ITS Custom Number", "ITSCustomNumber"), "ITS Custom Number")
        FieldsCollection.Add(New CustomField(54, "Type/Config Number", "TypeConfigNumber"), "Type/Config Number")
        FieldsCollection.Add(New CustomField(57, "Request Number", "RequestNumber"), "Request Number")
        FieldsCollection.Add(New CustomField(107, "Date Retired", "DateRetired"), "Date Retired")
        FieldsCollection.Add(New CustomField(108, "Room Number", "RoomNumber"), "Room Number")
        FieldsCollection.Add(New CustomField(109, "Department", "Department"), "Department")
        FieldsCollection.Add(New CustomField(114, "Vice President", "VicePresident"), "Vice President")
        FieldsCollection.Add(New CustomField(115, "Refresh Cycle", "RefreshCycle"), "Refresh Cycle")
        FieldsCollection.Add(New CustomField(119, "Is Retired", "IsRetired"), "Is Retired")

        ' False clears any filter, so the grid starts with every loaded row.
        RefreshData(False)

    End Sub

    Private Sub ASSETBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASSETBindingNavigatorSaveItem.Click

        ' Commits the grid's pending edit so HasChanges below sees it.
        Me.Validate()

        If CSupportDataSet.HasChanges Then

            ' DefaultButton2 makes No the default answer.
            Dim result As MsgBoxResult = MsgBox("Are you sure you want to save changes?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo)

            If result = MsgBoxResult.Yes Then

                Dim AssetUpdateCount As Integer = 0
                Dim CustomUpdateCount As Integer = 0

                ' GetChanges holds only the rows changed since the last load; the IDs collected
                ' here, e.g. "12,15,", are trimmed later to "12,15".
                Dim SavedChanges As DataTable = CSupportDataSet.GetChanges.Tables("ASSET")
                Dim IDList As String = ""
                For Each changedrow As DataRow In SavedChanges.Rows
                    IDList &= changedrow("ID") & ","

                    Debug.WriteLine("mfg=" & changedrow("MFG") & _
                                    " model=" & changedrow("MODEL") & _
                                    " location=" & changedrow("AssetLocation") & _
                                    " tag_number=" & changedrow("TAG_NUMBER") & _
                                    " serial_number=" & changedrow("SERIAL_NUMBER") & _
                                    " comments=" & changedrow("COMMENTS"))

                    ' The basic columns are written only when the purchase date parses; otherwise
                    ' they are skipped for this row, but its custom fields below are still
                    ' written.
                    If IsDate(changedrow("DT_PURCHASE").ToString) Then

                        AssetUpdateCount += ASSETTableAdapter.Update_Basic(changedrow("MFG").ToString, changedrow("MODEL").ToString, _
                           changedrow("AssetLocation").ToString, changedrow("TAG_NUMBER").ToString, changedrow("SERIAL_NUMBER").ToString, _
                           changedrow("COMMENTS").ToString, CDate(changedrow("DT_PURCHASE").ToString), changedrow("ID"))
                    Else
                        Debug.WriteLine("Error converting string (" & changedrow("DT_PURCHASE").ToString & ") to date.")
                    End If

                    ' A custom column holding DBNull is skipped, so clearing a custom value never
                    ' reaches the database.
                    For Each item In CustomFieldsCollection
                        If Not IsDBNull(changedrow(item(1).ToString)) Then
                            Debug.WriteLine("ID_ASSET = " & changedrow("ID") & _
                                            " ID_FIELD = " & item(0) & _
                                            " DATA = " & changedrow(item(1).ToString))
                            CustomUpdateCount += ASSETTableAdapter.Update_Custom(changedrow(item(1).ToString), changedrow("ID"), CInt(item(0)))
                        End If
                    Next

                Next

                MsgBox("Successfully updated " & AssetUpdateCount & " asset record(s) and " & CustomUpdateCount & " custom record(s).")

                ' Reloads from the database keeping the filter, then narrows the grid to just the
                ' rows that were saved.
                RefreshData()

                DoFilterByIDList(IDList.Trim(","c))

            Else
                MsgBox("Changes have not yet been saved.")
            End If
        Else
            MsgBox("No records have been changed.")
        End If

        ' Runs on every branch so the dirty label matches the outcome, including after a refusal.
        CountEditedRecords()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
    Handles btnSearch.Click
        DoSearch(txtSearch.Text)
    End Sub

    Private Sub RefreshData(Optional ByVal PreserveFilter As Boolean = True)

        ' PreserveFilter defaults to True, so only callers passing False drop the current filter;
        ' the filter label is reset either way.
        ASSETTableAdapter.Fill(CSupportDataSet.ASSET)

        If Not PreserveFilter Then ASSETBindingSource.Filter = ""

        lblCount.Text = "Records: " & ASSETDataGridView.Rows.Count.ToString()
        lblFilter.Text = "Filter: "

        CountEditedRecords()

    End Sub

    Private Sub DoSearch(ByVal SearchString As String)

        ' Doubling single quotes keeps the text inside the filter's string literal, and brackets
        ' make LIKE take a wildcard or bracket in it as itself.
        SearchString = System.Text.RegularExpressions.Regex.Replace(Replace(SearchString, "'", "''"), "[\[\]*%]", "[$0]")

        ' Each column is matched with LIKE '%text%' and the clauses are ORed, so a row matches if
        ' any column contains the text; e.g. O'Brien [x] becomes O''Brien [[]x[]] inside each
        ' pattern.
        ASSETBindingSource.Filter = _
          "Owner LIKE '%" & SearchString & "%' OR " & _
          "AssetName LIKE '%" & SearchString & "%' OR " & _
          "MFG LIKE '%" & SearchString & "%' OR " & _
          "MODEL LIKE '%" & SearchString & "%' OR " & _
          "AssetLocation LIKE '%" & SearchString & "%' OR " & _
          "TAG_NUMBER LIKE '%" & SearchString & "%' OR " & _
          "SERIAL_NUMBER LIKE '%" & SearchString & "%' OR " & _
          "COMMENTS LIKE '%" & SearchString & "%' OR " & _
          "Department LIKE '%" & SearchString & "%' OR " & _
          "TIDept LIKE '%" & SearchString & "%' OR " & _
          "TIUser LIKE '%" & SearchString & "%' OR " & _
          "TIPurchaseDate LIKE '%" & SearchString & "%' OR " & _
          "TINotes LIKE '%" & SearchString & "%' OR " & _
          "VicePresident LIKE '%" & SearchString & "%' OR " & _
          "DateRetired LIKE '%" & SearchString & "%' OR " & _
          "RoomNumber LIKE '%" & SearchString & "%' OR " & _
          "ITSCustomNumber LIKE '%" & SearchString & "%' OR " & _
          "RequestNumber LIKE '%" & SearchString & "%' OR " & _
          "TypeConfigNumber LIKE '%" & SearchString & "%'"

        Debug.WriteLine("Filter: " & ASSETBindingSource.Filter.ToString)

        ' Read after the filter is set, so the count is of the filtered rows; the filter label's
        ' width follows the form's width less 250 pixels.
        lblCount.Text = "Records: " & ASSETDataGridView.Rows.Count.ToString()
        lblFilter.Text = "Filter: " & ASSETBindingSource.Filter.ToString
        lblFilter.Width = Me.Width - 250

        isAdvFiltered = False

        CountEditedRecords()

    End Sub

    ''' <summary>
    ''' Joins one clause per field whose UseAdvFilter is set; the first clause gets no operator and
    ''' each later one is prefixed by its own field's AdvFilterOperator. With no field active the
    ''' filter is empty and every row shows.
    ''' </summary>
    Public Sub DoAdvancedFilter()

        Dim FilterString As String = ""

        For Each mF As Field In FieldsCollection  'Each field with AdvFilter active
            If mF.UseAdvFilter Then
                Dim InvertString As String = ""
                If mF.AdvFilterInvert Then InvertString = " NOT"

                Dim OperatorString As String = ""
                ' Tests the text built so far, not the loop position, so a skipped first field
                ' leaves the next clause without a leading operator.
                If Not FilterString = "" Then OperatorString = mF.AdvFilterOperator

                ' ColumnName must name a column of the ASSET table, or the lookup returns Nothing
                ' and DataType throws.
                If CSupportDataSet.ASSET.Columns(mF.ColumnName).DataType.Equals(GetType(DateTime)) Then
                    ' Empty value on a date column tests for null, e.g. "C IS  NOT NULL" when
                    ' inverted; a non-empty value is matched exactly as a #date# literal.
                    If String.IsNullOrEmpty(mF.AdvFilterValue) Then
                        FilterString &= OperatorString & " " & mF.ColumnName & " IS " & InvertString & " NULL "
                    Else
                        If IsDate(mF.AdvFilterValue) Then
                            FilterString &= OperatorString & InvertString & " (" & mF.ColumnName & " = #" & mF.AdvFilterValue & "#) "
                        Else
                            ' The field is left out of the filter and the remaining fields are
                            ' still applied.
                            MsgBox("Cannot convert filter value (" & mF.AdvFilterValue & ") to date.")
                        End If
                    End If
                Else
                    ' Empty value on any other column treats null and empty string alike;
                    ' inverted, it asks for both to be absent.
                    If String.IsNullOrEmpty(mF.AdvFilterValue) Then
                        If mF.AdvFilterInvert Then
                            FilterString &= OperatorString & " (" & mF.ColumnName & " IS NOT NULL AND " & mF.ColumnName & " <> '') "
                        Else
                            FilterString &= OperatorString & " (" & mF.ColumnName & " IS NULL OR " & mF.ColumnName & " = '') "
                        End If
                    Else
                        ' Only quotes are doubled here, so %, * and brackets in the value act as
                        ' LIKE wildcards; e.g. value PC% on column C gives " C  LIKE 'PC%' ".
                        FilterString &= OperatorString & " " & mF.ColumnName & " " & InvertString & " LIKE '" & Replace(mF.AdvFilterValue, "'", "''") & "' "
                    End If
                End If
            End If
        Next

        ASSETBindingSource.Filter = FilterString

        Debug.WriteLine("Filter: " & ASSETBindingSource.Filter.ToString)

        lblCount.Text = "Records: " & ASSETDataGridView.Rows.Count.ToString()
        lblFilter.Text = "Filter: " & ASSETBindingSource.Filter.ToString
        lblFilter.Width = Me.Width - 250

        isAdvFiltered = True

        CountEditedRecords()

    End Sub

    Private Sub DoFilterByIDList(ByVal IDList As String)

        ' IDList must be comma-separated IDs with no trailing comma and not empty, since "ID IN
        ' ()" is no valid filter.
        ASSETBindingSource.Filter = "ID IN (" & IDList & ")"
        Debug.WriteLine("Filter: " & ASSETBindingSource.Filter.ToString)

        lblCount.Text = "Records: " & ASSETDataGridView.Rows.Count.ToString()
        lblFilter.Text = "Filter: " & ASSETBindingSource.Filter.ToString
        lblFilter.Width = Me.Width - 250

        isAdvFiltered = False

        CountEditedRecords()

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Me.Validate()
        ' The update form opens only with nothing unsaved, and is told how many rows are currently
        ' shown.
        If CSupportDataSet.HasChanges Then
            MsgBox("There are unsaved changes. You must save (or abandon) your changes before performing another update.")
        Else
            frmUpdate.Show()
            frmUpdate.SelectedRecordsCount = ASSETDataGridView.Rows.Count
        End If

    End Sub

    ''' <summary>
    ''' Pins the filter to the IDs now shown first, so rows whose new value no longer matches the
    ''' old filter stay in the grid while the loop below writes to them.
    ''' </summary>
    Public Sub BatchUpdate(ByVal Column As String, ByVal NewValue As String)

        'Create new filter based on current set
        Dim IDList As String = ""
        For Each mRow As DataGridViewRow In ASSETDataGridView.Rows
            IDList &= mRow.Cells("AssetID").Value & ","
        Next
        ' With no row shown there is nothing to update, and "ID IN ()" is no valid filter.
        If IDList = "" Then Exit Sub
        DoFilterByIDList(IDList.Trim(","c))

        isBatchUpdate = True

        'Change value of cell in column so it will identify as changed
        ASSETDataGridView.SuspendLayout()

        ' Counts rows only for the debug output.
        Dim rIndex As Integer = 1

        Debug.WriteLine("rows count: " & ASSETDataGridView.RowCount)
        For Each thisrow As DataGridViewRow In ASSETDataGridView.Rows
            Debug.WriteLine("row=" & rIndex & " id=" & thisrow.Cells("AssetID").Value)
            rIndex += 1
            ' Column is the grid column's name; setting the value marks the bound row as changed,
            ' so it is counted as dirty and written on the next save.
            thisrow.Cells(Column).Value = NewValue
        Next

        isBatchUpdate = False

        ASSETDataGridView.ResumeLayout()

        CountEditedRecords()

        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Validate commits any grid edit first, then counts the changed rows of the ASSET table.
    ''' </summary>
    Private Sub CountEditedRecords()

        Me.Validate()
        If CSupportDataSet.HasChanges Then
            lblEditedCount.Text = "Dirty: " & CSupportDataSet.ASSET.GetChanges().Rows.Count
        Else
            lblEditedCount.Text = "Dirty: 0"
        End If

    End Sub

    ''' <summary>
    ''' Under Mono, ContainerControl.Validate does not commit the row being edited in the grid, which
    ''' every caller here expects before it reads HasChanges; ending the binding source's edit does.
    ''' </summary>
    Private Shadows Function Validate() As Boolean
        ASSETBindingSource.EndEdit()
        Return MyBase.Validate()
    End Function

    Private Sub txtSearch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearch.KeyUp
        ' Enter in the search box runs the same search as the button.
        If e.KeyCode = Keys.Enter Then DoSearch(txtSearch.Text)
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        frmAdvFilter.Show()
    End Sub

    Private Sub btnRefreshData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefreshData.Click
        ' Reloads and drops every filter.
        RefreshData(False)
    End Sub

    Private Sub ASSETDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ASSETDataGridView.CellValueChanged
        ' During BatchUpdate this would recount once per written cell; BatchUpdate counts once at
        ' the end instead.
        If Not isBatchUpdate Then CountEditedRecords()
    End Sub

    Private Sub mnuOpenAsset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenAsset.Click

        Dim mRow As DataGridViewRow = ASSETDataGridView.CurrentRow
        ' Does nothing when the grid has no current row.
        If mRow Is Nothing Then Exit Sub

        DisplayAssetRecord(CInt(mRow.Cells("AssetID").Value))

    End Sub

    Private Sub DisplayAssetRecord(ByVal id As Integer)

        Try
            ' Starting a process with a web address hands it to the shell's default handler; any
            ' failure is reported in a message box instead of being thrown.
            Dim MyProcess As New Process
            MyProcess.StartInfo.FileName = "https://support.example/rep/asset/asset.aspx?ID=" & id.ToString
            MyProcess.Start()
        Catch ex As Exception
            MsgBox("Error opening iexplore.exe. " & ex.Message)
        End Try

    End Sub


End Class
