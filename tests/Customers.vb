<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The Customers table of the database stand-in, reached through App.config's connection string.</summary>
Friend Module Customers

    ''' <summary>Empties the table and inserts one customer a company; gives back their cust_pk values in order.</summary>
    Function Reset(ByVal ParamArray Companies As String()) As Integer()
        Execute("DELETE FROM Customers")
        Return Companies.Select(Function(Company) CInt(Execute("INSERT INTO Customers (cust_Company) VALUES (@Company); SELECT LAST_INSERT_ID()", Company))).ToArray()
    End Function

    Function Execute(ByVal Sql As String, Optional ByVal Company As String = Nothing) As Object
        Dim Settings As ConnectionStringSettings = ConfigurationManager.ConnectionStrings("StrataFrameSample")
        Using Connection As DbConnection = DbProviderFactories.GetFactory(Settings.ProviderName).CreateConnection()
            Connection.ConnectionString = Settings.ConnectionString
            Connection.Open()
            Dim Cmd As DbCommand = Connection.CreateCommand()
            Cmd.CommandText = Sql
            Dim Param As DbParameter = Cmd.CreateParameter()
            Param.ParameterName = "@Company"
            Param.Value = Company
            Cmd.Parameters.Add(Param)
            Return Cmd.ExecuteScalar()
        End Using
    End Function

End Module
