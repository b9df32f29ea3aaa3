''' <summary>
''' Starts the application through the protected OnCreateMainForm and MainForm members of its entry
''' point's type, reached by reflection, and checks that the main form is a test.Form1 titled Form1
''' holding a single test.UserControl1 docked to fill its client area. The second test shows Form1
''' over a reset Customers table and checks that ComboBox1 lists the companies in insert order and
''' that choosing the second one gives the key that Reset returned for it.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartShowsForm1FilledByUserControl1()
        Dim AppType As Type = GetType(test.Form1).Assembly.EntryPoint.DeclaringType
        Dim App As Object = Activator.CreateInstance(AppType, True)
        AppType.GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(App, Nothing)
        Using Form As Form = CType(AppType.GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(App), Form)
            Assert.IsType(Of test.Form1)(Form)
            Assert.Equal("Form1", Form.Text)
            Form.Show()
            Dim Control As test.UserControl1 = Assert.Single(Form.Controls.OfType(Of test.UserControl1)())
            Assert.Equal(DockStyle.Fill, Control.Dock)
            Assert.Equal(Form.ClientSize, Control.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ComboListsEachCompanyAndChoosingOneGivesItsKey()
        Dim Keys As Integer() = Customers.Reset("Acme Tools", "Globex")
        Using Form As New test.Form1()
            Form.Show()
            Dim Combo As ComboBox = CType(Form.Controls.Find("ComboBox1", True).Single(), ComboBox)
            Assert.Equal({"Acme Tools", "Globex"}, Combo.Items.Cast(Of Object)().Select(Function(Item) Combo.GetItemText(Item)))
            Combo.SelectedIndex = 1
            Assert.Equal(Keys(1), Combo.SelectedValue)
        End Using
    End Sub

End Class
