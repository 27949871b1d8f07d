''' <summary>
''' Holds a field's display name, database column name and advanced filter settings; CustomField
''' adds a numeric ID and sets isCustom to True, which plain Field instances leave False.
''' </summary>
Public Class Field

    Public DisplayName As String = ""
    Public ColumnName As String = ""

    Public AdvFilterValue As String = ""
    Public AdvFilterInvert As Boolean = False
    Public AdvFilterOperator As String = "AND" 'Can change to "OR"
    Public UseAdvFilter As Boolean = False

    Public isCustom As Boolean = False

    Public Sub New(ByVal FieldDisplayName As String, ByVal FieldColumnName As String)
        DisplayName = FieldDisplayName
        ColumnName = FieldColumnName
    End Sub

End Class


''' <summary>
''' Only this subclass's constructor sets isCustom, so the flag marks these instances.
''' </summary>
Public Class CustomField
    Inherits Field

    Public ID As Integer

    Public Sub New(ByVal FieldID As Integer, ByVal FieldDisplayName As String, ByVal FieldColumnName As String)
        MyBase.New(FieldDisplayName, FieldColumnName)
        ID = FieldID
        isCustom = True
    End Sub

End Class
