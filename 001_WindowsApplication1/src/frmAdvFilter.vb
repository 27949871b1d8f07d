' Edits the advanced-filter settings of each field in frmMain.FieldsCollection through a grid.
' Loading fills one row per field from its current settings. OK copies every row back onto its
' field, then asks frmMain to apply the filter. Cancel closes without writing anything back, so
' grid edits are lost.
Option Explicit On

Public Class frmAdvFilter

    Private Sub frmAdvFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadGridView()
    End Sub

    Private Sub LoadGridView()
        Dim row As Object()
        For Each currentField As Field In frmMain.FieldsCollection
            ' The array order must match the grid's column order: use flag, operator, name,
            ' invert, value.
            row = New Object() {currentField.UseAdvFilter, currentField.AdvFilterOperator, currentField.DisplayName, currentField.AdvFilterInvert, currentField.AdvFilterValue}
            dgvAdvFilter.Rows.Add(row)
        Next
    End Sub

    Private Sub SaveGridView()
        Dim fieldName As Object
        Dim useFilter As Boolean
        Dim filterOperator As String
        Dim currentField As Field
        Dim filterInvert As Boolean
        Dim filterValue As String

        For Each row As DataGridViewRow In dgvAdvFilter.Rows
            fieldName = row.Cells.Item("colFieldName").Value
            ' The name cell's value is used as the key into FieldsCollection.
            currentField = CType(frmMain.FieldsCollection.Item(fieldName), Field)
            useFilter = CBool(row.Cells.Item("colUseFilter").Value)
            filterOperator = CStr(row.Cells.Item("colOperator").Value)
            filterInvert = CBool(row.Cells.Item("colInvert").Value)
            filterValue = CStr(row.Cells.Item("colValue").Value)

            currentField.UseAdvFilter = useFilter
            currentField.AdvFilterOperator = filterOperator
            currentField.AdvFilterInvert = filterInvert
            currentField.AdvFilterValue = filterValue

        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'save the state of the grid
        SaveGridView()
        ' Runs after SaveGridView so the filter uses the settings just written.
        frmMain.DoAdvancedFilter()
        Me.Close()
    End Sub

    Private Sub lnkReset_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkReset.LinkClicked
        ' Resets only the grid cells; the fields keep their settings until OK is pressed.
        For Each row As DataGridViewRow In dgvAdvFilter.Rows
            row.Cells("colValue").Value = ""
            row.Cells("colInvert").Value = False
            row.Cells("colOperator").Value = "AND"
            row.Cells("colUseFilter").Value = False
        Next
    End Sub

End Class
