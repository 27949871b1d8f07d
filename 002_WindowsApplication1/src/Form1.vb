Public Class Form1

    Private Sub ASSETBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASSETBindingNavigatorSaveItem.Click
        ' Commit pending cell and row edits first, or UpdateAll misses them.
        Me.Validate()
        Me.ASSETBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CSupportDataSet)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the tool strip lays an empty text box out at its text's width; a minimum keeps the designer's 100 pixels.
        Me.txtSearch.TextBox.MinimumSize = New Size(100, 0)
        Me.ASSETTableAdapter.FillFiltered(Me.CSupportDataSet.ASSET, "%" & Me.txtSearch.Text & "%")
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' ClearBeforeFill is set, so searching discards unsaved edits.
        Me.ASSETTableAdapter.FillFiltered(Me.CSupportDataSet.ASSET, "%" & Me.txtSearch.Text & "%")
    End Sub
End Class
