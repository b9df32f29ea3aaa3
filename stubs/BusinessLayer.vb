' Stand-in for the outside framework's business object base class: it holds the object's rows in a
' DataTable shaped by CreateTableSchema, fills them from the database that App.config names after
' Database, and keeps them when serialized. Only the members that src/ calls or overrides.
Namespace MicroFour.StrataFrame.Business

    <Serializable()> _
    Public MustInherit Class BusinessLayer
        Inherits Component
        Implements ISerializable

        Private _Table As DataTable
        Private ReadOnly _BrokenRules As New Dictionary(Of String, String)

        ''' <summary>
        ''' No member of this stub raises these two events, so handlers that a business object
        ''' attaches to them never run here. The framework's class raises CheckRulesOnCurrentRow
        ''' when it checks the rules of the current row, and SetDefaultValues when it adds a new
        ''' row.
        ''' </summary>
        Public Event CheckRulesOnCurrentRow(ByVal e As CheckRulesEventArgs)
        Public Event SetDefaultValues()

        Public Sub New()
            _Table = NewTable()
        End Sub

        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            _Table = CType(info.GetValue("Table", GetType(DataTable)), DataTable)
            CurrentRowIndex = info.GetInt32("CurrentRowIndex")
        End Sub

        Public Overridable Sub GetObjectData(ByVal info As SerializationInfo, ByVal context As StreamingContext) Implements ISerializable.GetObjectData
            info.AddValue("Table", _Table)
            info.AddValue("CurrentRowIndex", CurrentRowIndex)
        End Sub

        Private Function NewTable() As DataTable
            Dim Table As New DataTable(TableName)
            Table.Columns.AddRange(CreateTableSchema())
            Return Table
        End Function

        ''' <summary>
        ''' Replaces the rows with what the command's text and parameters select, run on the connection
        ''' that App.config names after Database through its registered provider.
        ''' </summary>
        Protected Sub FillDataTable(ByVal Command As DbCommand)
            _Table = NewTable()
            CurrentRowIndex = 0
            Dim Settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(Database)
            Using Connection As DbConnection = DbProviderFactories.GetFactory(Settings.ProviderName).CreateConnection()
                Connection.ConnectionString = Settings.ConnectionString
                Dim Cmd As DbCommand = Connection.CreateCommand()
                Cmd.CommandText = Command.CommandText
                For Each Given As DbParameter In Command.Parameters
                    Dim Param As DbParameter = Cmd.CreateParameter()
                    Param.ParameterName = Given.ParameterName
                    Param.Value = Given.Value
                    Cmd.Parameters.Add(Param)
                Next
                Connection.Open()
                Using Reader As DbDataReader = Cmd.ExecuteReader()
                    _Table.Load(Reader)
                End Using
            End Using
        End Sub

        ''' <summary>The rows the object holds.</summary>
        Public ReadOnly Property CurrentDataTable() As DataTable
            Get
                Return _Table
            End Get
        End Property

        ''' <summary>The index of the row that CurrentRow stands on.</summary>
        Friend Property CurrentRowIndex() As Integer

        ''' <summary>The row the field properties read and write; Nothing while the object holds no rows.</summary>
        Public ReadOnly Property CurrentRow() As DataRow
            Get
                If CurrentRowIndex < _Table.Rows.Count Then Return _Table.Rows(CurrentRowIndex)
                Return Nothing
            End Get
        End Property

        Public Property ParentContainer() As ContainerControl
        Public Property SynchronizingObject() As ISynchronizeInvoke

        Protected Sub AddBrokenRule(ByVal Field As System.Enum, ByVal ErrorMessage As String)
            AddBrokenRule(Field.ToString(), ErrorMessage)
        End Sub

        Protected Sub AddBrokenRule(ByVal FieldName As String, ByVal ErrorMessage As String)
            _BrokenRules(FieldName) = ErrorMessage
        End Sub

        ''' <summary>
        ''' This stub stores the key itself as the error message, while the framework's class first
        ''' looks the key up in its localized text.
        ''' </summary>
        Protected Sub AddBrokenRuleByKey(ByVal Field As System.Enum, ByVal ErrorMessageKey As String)
            AddBrokenRule(Field.ToString(), ErrorMessageKey)
        End Sub

        Protected Sub AddBrokenRuleByKey(ByVal FieldName As String, ByVal ErrorMessageKey As String)
            AddBrokenRule(FieldName, ErrorMessageKey)
        End Sub

#Region " Overridden by each business object "
        Public Overridable Property RequiredFields() As RequiredFieldsCollection
        Public Overridable Property ParentRelationship() As IBusinessParentRelationship
        Protected Overridable ReadOnly Property AllFieldNames() As String
        Public Overridable ReadOnly Property Database() As String
        Public Overridable ReadOnly Property PrimaryKeyFields() As String()
        Public Overridable ReadOnly Property TableName() As String
        Public Overridable ReadOnly Property TableSchema() As String
        Public Overridable ReadOnly Property AllFieldsList() As List(Of String)
        Public Overridable ReadOnly Property FieldDbTypes() As Dictionary(Of String, DbType)
        Public Overridable ReadOnly Property FieldEnums() As BusinessLayerFieldEnumDictionary
        Public Overridable ReadOnly Property FieldLengths() As Dictionary(Of String, Integer)
        Public Overridable ReadOnly Property FieldNativeDbTypes() As Dictionary(Of String, Integer)
        Public Overridable ReadOnly Property FieldPermissionKeys() As Dictionary(Of String, String)
        Protected Overridable ReadOnly Property AreCustomDescriptorsEvaluated() As Boolean
        Protected Overridable ReadOnly Property PropertyDescriptors() As PropertyDescriptorDictionary

        Protected Overridable Function CreateTableSchema() As DataColumn()
            Return New DataColumn() {}
        End Function

        Public Overridable Function GetFieldEnumType() As Type
            Return Nothing
        End Function

        Protected Overridable Function CreateNewFieldSecurityEventArgs(ByVal Field As System.Enum, ByVal CustomField As String, ByVal PermissionKey As String, ByVal Perm As Security.PermissionInfo) As CheckFieldSecurityEventArgsBase
            Return Nothing
        End Function

        Protected Overridable Sub OnCheckFieldSecurity(ByVal e As CheckFieldSecurityEventArgsBase)
        End Sub
#End Region

    End Class

End Namespace
