''' <summary>
''' Checks, against the live Customers table, that test.BOTEST loads rows through FillAllRecords and
''' reads and writes the current row through its cust_ fields, that a failed fill throws a
''' DbException and leaves no rows, that a Container disposes it, and that a BinaryFormatter round
''' trip keeps its rows. Three tests first call Customers.Reset, which empties the table and inserts
''' the given companies; all tests share one database, and Customers.vb turns off parallel test
''' runs. The error test renames the table to force the failure and renames it back in Finally, so
''' later tests still find it. AssertHandlersAttachedOnce reads the private delegate field behind
''' each event by reflection and requires exactly one handler, both after construction and after
''' deserialization.
''' </summary>
Public Class BOTESTTests

    <Fact>
    Public Sub FillAllRecordsLoadsEachCustomerIntoTheFields()
        Dim Keys As Integer() = Customers.Reset("Acme Tools", "Globex")
        Using BO As New test.BOTEST()
            BO.FillAllRecords()
            Assert.Equal({"Acme Tools", "Globex"}, BO.CurrentDataTable.Rows.Cast(Of DataRow)().Select(Function(Row) Row("cust_Company")))
            Assert.Equal(Keys(0), BO.cust_pk)
            Assert.Equal("Acme Tools", BO.cust_Company)
            BO.cust_Company = "Initech"
            Assert.Equal("Initech", BO.CurrentRow("cust_Company"))
        End Using
    End Sub

    <Fact>
    Public Sub FillAllRecordsOnADatabaseErrorThrowsAndHoldsNoRows()
        Customers.Reset("Acme Tools")
        Using BO As New test.BOTEST()
            BO.FillAllRecords()
            Customers.Execute("ALTER TABLE Customers RENAME TO Customers_Away")
            Try
                Assert.ThrowsAny(Of DbException)(Sub() BO.FillAllRecords())
            Finally
                Customers.Execute("ALTER TABLE Customers_Away RENAME TO Customers")
            End Try
            Assert.Empty(BO.CurrentDataTable.Rows)
            Assert.Null(BO.CurrentRow)
        End Using
    End Sub

    <Fact>
    Public Sub ContainerDisposesItsBOTEST()
        Dim Disposed As Boolean = False
        Using Container As New Container()
            Dim BO As New test.BOTEST(Container)
            AssertHandlersAttachedOnce(BO)
            AddHandler BO.Disposed, Sub() Disposed = True
        End Using
        Assert.True(Disposed)
        Assert.Throws(Of NullReferenceException)(Function() New test.BOTEST(Nothing))
    End Sub

    <Fact>
    Public Sub SerializedBOTESTComesBackHoldingItsRows()
        Customers.Reset("Acme Tools", "Globex")
        Using BO As New test.BOTEST()
            AssertHandlersAttachedOnce(BO)
            BO.FillAllRecords()
            Dim Stream As New MemoryStream()
            Dim Formatter As New BinaryFormatter()
            Formatter.Serialize(Stream, BO)
            Stream.Position = 0
            Using Copy As test.BOTEST = CType(Formatter.Deserialize(Stream), test.BOTEST)
                Assert.Equal(2, Copy.CurrentDataTable.Rows.Count)
                Assert.Equal("Acme Tools", Copy.cust_Company)
                AssertHandlersAttachedOnce(Copy)
            End Using
        End Using
    End Sub

    Private Shared Sub AssertHandlersAttachedOnce(ByVal BO As BusinessLayer)
        For Each EventName As String In {"CheckRulesOnCurrentRow", "SetDefaultValues"}
            Dim Handlers As [Delegate] = CType(GetType(BusinessLayer).GetField(EventName & "Event", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(BO), [Delegate])
            Assert.Single(Handlers.GetInvocationList())
        Next
    End Sub

End Class
