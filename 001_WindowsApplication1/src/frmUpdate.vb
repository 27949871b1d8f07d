' Dialog that sets one new value on a chosen field across the selected records. On load it lists
' every field of frmMain.FieldsCollection except the AssetName and Owner columns, and fills the
' value box's autocomplete list from a text file. On OK it checks the input, asks to confirm using
' SelectedRecordsCount, calls frmMain.BatchUpdate with the field's column name, then appends the
' value to the file if it is new.
Imports System.IO

Public Class frmUpdate

    Const AUTOCOMPLETEPATH As String = "autocomplete.txt"

    Public SelectedRecordsCount As Integer = 0

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' With no field chosen, OK does nothing and shows no message.
        If Not String.IsNullOrEmpty(cmbFields.Text) Then

            ' Starts at No so a rejected date or field skips the update below.
            Dim result As MsgBoxResult = MsgBoxResult.No
            'Check for appropriate data entered
            If cmbFields.Text = "Purchase Date" And Not IsDate(txtNewValue.Text) Then
                MsgBox("The value entered (" & txtNewValue.Text & ") is not a date.")
            ElseIf Not cmbFields.Items.Contains(cmbFields.Text) Then
                MsgBox("The field entered (" & cmbFields.Text & ") is not in the list.")
            Else
                ' DefaultButton2 makes No the default, so pressing Enter does not run the update.
                result = MsgBox("Update " & SelectedRecordsCount & " records?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2)
            End If

            If result = MsgBoxResult.Yes Then
                ' The combo holds display names, so the collection is looked up by display name to
                ' get the column name BatchUpdate needs.
                frmMain.BatchUpdate(frmMain.FieldsCollection(cmbFields.Text).ColumnName, txtNewValue.Text)
                ' The value is saved only after a confirmed update, so rejected input never
                ' reaches the file.
                SaveAutoCompleteValues()
                Me.Close()
            End If
        End If
    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub frmUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Populate the fields combobox
        For Each SingleField As Field In frmMain.FieldsCollection
            'Exclude the "Asset Name" and "Owner" fields
            If Not SingleField.ColumnName = "AssetName" And Not SingleField.ColumnName = "Owner" Then
                cmbFields.Items.Add(SingleField.DisplayName)
            End If
        Next

        'Populate the autocomplete source
        FillAutoCompleteCustomSource()

    End Sub


    Private Sub FillAutoCompleteCustomSource()
        ' The relative path resolves against the current directory; until a value is saved there is no file.
        If Not File.Exists(AUTOCOMPLETEPATH) Then Exit Sub
        Dim input As New StreamReader(AUTOCOMPLETEPATH)

        ' Each line of the file, blank ones included, becomes one autocomplete entry.
        While Not input.EndOfStream
            txtNewValue.AutoCompleteCustomSource.Add(input.ReadLine)
        End While

        input.Close()
        input = Nothing
    End Sub

    Private Sub SaveAutoCompleteValues()
        ' The check is against the entries loaded when the form opened; the form closes right
        ' after saving, so the in-memory list is never updated.
        If Not txtNewValue.AutoCompleteCustomSource.Contains(txtNewValue.Text) Then
            ' True opens the file in append mode and creates it if it is absent.
            Dim output As New StreamWriter(AUTOCOMPLETEPATH, True)
            output.WriteLine(txtNewValue.Text)
            output.Flush()
            output.Close()
            output = Nothing
        End If
    End Sub

End Class
