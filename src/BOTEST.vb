Option Explicit On 
Option Strict On

Imports MicroFour.StrataFrame
Imports MicroFour.StrataFrame.Business

<Serializable()> _
Partial Public Class BOTEST

#Region " HANDLE FORM UTILITY FUNCTIONS "
        Public Sub New()
            MyBase.New()

            'This call is required by the Component Designer.
            InitializeComponent()

            AddHandlers()
        End Sub
        Public Sub New(ByVal Container As System.ComponentModel.IContainer)
            MyBase.New()
            ' The container disposes this object along with itself, and a Nothing container throws
            ' here.
            Container.Add(Me)

            'This call is required by the Component Designer.
            InitializeComponent()

            AddHandlers()
        End Sub
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)

            'This call is required by the Component Designer.
            InitializeComponent()

            AddHandlers()
        End Sub

        ''' <summary>
        ''' Every constructor, including the deserializing one, calls this so the rule and default
        ''' handlers are attached however the object is created; calling it twice would run each
        ''' handler twice.
        ''' </summary>
        Private Sub AddHandlers()
            AddHandler CheckRulesOnCurrentRow, AddressOf Me.BOTEST_CheckRulesOnCurrentRow
            AddHandler SetDefaultValues, AddressOf Me.BOTEST_SetDefaultValues
        End Sub

#End Region

        'fill all records in the customers table
        Public Sub FillAllRecords()
            Dim Cmd As New Data.SqlClient.SqlCommand
            ' Selects every column in AllFieldNames order, with no filter.
            Cmd.CommandText = "SELECT " & Me.AllFieldNames & " FROM " & Me.TableName
            Try
                MyBase.FillDataTable(Cmd)
            Catch
                Throw
            End Try
        End Sub

#Region " BO Event Handlers "
        Private Sub BOTEST_CheckRulesOnCurrentRow(ByVal e As MicroFour.StrataFrame.Business.CheckRulesEventArgs)
            'OPTIONAL:  Perform any neccessary field Data checks

        End Sub

        Private Sub BOTEST_SetDefaultValues()
            'OPTIONAL:  Populate any fields which need default values on new records

        End Sub

#End Region

    End Class
