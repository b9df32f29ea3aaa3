' Stand-in for the outside framework's form, user control and field attribute, with only the members
' that src/ sets.
Namespace MicroFour.StrataFrame.UI.Windows.Forms

    Public Class StandardForm
        Inherits Form
    End Class

    Public Class UserControl
        Inherits System.Windows.Forms.UserControl
        Implements ISupportInitialize

        Public Property ParentContainer() As ContainerControl

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Property)> _
    Public Class BusinessFieldDisplayInEditorAttribute
        Inherits Attribute
    End Class

End Namespace
