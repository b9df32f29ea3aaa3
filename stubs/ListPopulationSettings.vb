' Stand-in for the outside framework's list population settings: which business object fills a list,
' the method that fills it, and the fields that give each item's text and value.
Namespace MicroFour.StrataFrame.UI

    Public Class ListPopulationSettings
        Public Property BusinessObjectType() As String
        Public ReadOnly Property DisplayFieldNames() As New List(Of String)
        Public Property FormatString() As String
        Public Property DropDownFormatString() As String
        Public Property MethodToExecute() As String
        Public Property ValueMember() As String
    End Class

    Public Enum ListPopulationType
        DataSourceBinding
    End Enum

End Namespace
