' Stand-in for the outside framework's combo box: at run time, not in a designer, it fills itself once
' from the business object that its PopulationDataSourceSettings name.
Namespace MicroFour.StrataFrame.UI.Windows.Forms

    Public Class ComboBox
        Inherits System.Windows.Forms.ComboBox

        Public Property BusinessObjectEvaluated() As Boolean
        Public Property ParentContainer() As ContainerControl
        Public Property PopulationDataSourceSettings() As ListPopulationSettings
        Public Property PopulationType() As ListPopulationType

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not DesignMode AndAlso PopulationType = ListPopulationType.DataSourceBinding AndAlso PopulationDataSourceSettings IsNot Nothing Then
                Populate(PopulationDataSourceSettings)
            End If
        End Sub

        ''' <summary>
        ''' Makes the business object of the settings' type, runs the method named before the ';' of
        ''' MethodToExecute, and lists an item per row read through the object's own fields.
        ''' </summary>
        Private Sub Populate(ByVal Settings As ListPopulationSettings)
            Dim BOType As Type = AppDomain.CurrentDomain.GetAssemblies().Select(Function(A) A.GetType(Settings.BusinessObjectType)).First(Function(T) T IsNot Nothing)
            Dim Items As New List(Of KeyValuePair(Of String, Object))
            Using BO As Business.BusinessLayer = CType(Activator.CreateInstance(BOType), Business.BusinessLayer)
                CallByName(BO, Settings.MethodToExecute.Split(";"c)(0), CallType.Method)
                For Index As Integer = 0 To BO.CurrentDataTable.Rows.Count - 1
                    BO.CurrentRowIndex = Index
                    Dim Values As Object() = Settings.DisplayFieldNames.Select(Function(Name) CallByName(BO, Name, CallType.Get)).ToArray()
                    Items.Add(New KeyValuePair(Of String, Object)(String.Format(Settings.FormatString, Values), CallByName(BO, Settings.ValueMember, CallType.Get)))
                Next
            End Using
            DisplayMember = "Key"
            ValueMember = "Value"
            DataSource = Items
        End Sub
    End Class

End Namespace
