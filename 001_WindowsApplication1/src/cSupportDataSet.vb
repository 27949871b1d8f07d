Partial Class cSupportDataSet
End Class
