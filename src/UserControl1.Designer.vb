<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ListPopulationSettings1 As MicroFour.StrataFrame.UI.ListPopulationSettings = New MicroFour.StrataFrame.UI.ListPopulationSettings
        Me.Botest1 = New test.BOTEST(Me.components)
        Me.ComboBox1 = New MicroFour.StrataFrame.UI.Windows.Forms.ComboBox
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Botest1
        '
        Me.Botest1.ParentContainer = Me
        Me.Botest1.SynchronizingObject = Me
        '
        'ComboBox1
        '
        Me.ComboBox1.BusinessObjectEvaluated = True
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(68, 67)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.ParentContainer = Me
        ListPopulationSettings1.BusinessObjectType = "test.BOTEST"
        ListPopulationSettings1.DisplayFieldNames.AddRange(New String() {"cust_Company"})
        ListPopulationSettings1.DropDownFormatString = "{0}"
        ListPopulationSettings1.FormatString = "{0}"
        ListPopulationSettings1.MethodToExecute = "FillAllRecords;"
        ListPopulationSettings1.ValueMember = "cust_pk"
        Me.ComboBox1.PopulationDataSourceSettings = ListPopulationSettings1
        Me.ComboBox1.PopulationType = MicroFour.StrataFrame.UI.ListPopulationType.DataSourceBinding
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'UserControl1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "UserControl1"
        Me.Size = New System.Drawing.Size(281, 287)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Botest1 As test.BOTEST
    Friend WithEvents ComboBox1 As MicroFour.StrataFrame.UI.Windows.Forms.ComboBox

End Class
