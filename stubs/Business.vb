' Stand-in for the outside framework's companion types of the business object base class, with only
' the members that src/ calls.
Namespace MicroFour.StrataFrame.Business

    Public Class CheckRulesEventArgs
        Inherits EventArgs
    End Class

    Public Class RequiredFieldsCollection
        Inherits System.Collections.ObjectModel.Collection(Of String)
    End Class

    Public Interface IBusinessParentRelationship
    End Interface

    Public Class BusinessLayerFieldEnumDictionary
        Inherits Dictionary(Of String, System.Enum)

        Public Sub New(ByVal Capacity As Integer)
            MyBase.New(Capacity)
        End Sub
    End Class

    Public Class PropertyDescriptorDictionary
        Inherits Dictionary(Of String, PropertyDescriptor)

        Public Sub New(ByVal Capacity As Integer)
            MyBase.New(Capacity)
        End Sub
    End Class

    ''' <summary>Describes one field property of a business object; each object overrides how it is read and written.</summary>
    Public MustInherit Class FieldPropertyDescriptor
        Inherits PropertyDescriptor

        Protected Sub New(ByVal FieldName As String)
            MyBase.New(FieldName, Nothing)
        End Sub

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
            Return False
        End Function

        Public Overrides Sub ResetValue(ByVal component As Object)
        End Sub

        Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
            Return False
        End Function
    End Class

    Public MustInherit Class CheckFieldSecurityEventArgsBase
        Inherits EventArgs

        Protected Sub New(ByVal Field As System.Enum, ByVal CustomField As String, ByVal PermissionKey As String, ByVal Perm As Security.PermissionInfo)
            Me.Field = Field
            Me.CustomField = CustomField
            Me.PermissionKey = PermissionKey
            Me.Permission = Perm
        End Sub

        Public ReadOnly Property Field() As System.Enum
        Public ReadOnly Property CustomField() As String
        Public ReadOnly Property PermissionKey() As String
        Public ReadOnly Property Permission() As Security.PermissionInfo
    End Class

    Public Class CheckFieldSecurityEventArgs(Of T)
        Inherits CheckFieldSecurityEventArgsBase

        Public Sub New(ByVal Field As System.Enum, ByVal CustomField As String, ByVal PermissionKey As String, ByVal Perm As Security.PermissionInfo)
            MyBase.New(Field, CustomField, PermissionKey, Perm)
        End Sub
    End Class

End Namespace
