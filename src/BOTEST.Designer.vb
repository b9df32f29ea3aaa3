Option Explicit On 
Option Strict On

Partial Class BOTEST
        Inherits MicroFour.StrataFrame.Business.BusinessLayer

#Region " Component Designer generated code "

        ''' <summary> 
        ''' Dispose of this object's resources. 
        ''' </summary> 
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If

            'do bl clean-up
            MyBase.Dispose(disposing)
        End Sub

        ' Required by the Component Designer 
        Private components As System.ComponentModel.IContainer

        ' NOTE: The following procedure is required by the 
        '       Component Designer 
        ' It can be modified using the Component Designer.  Do 
        ' not modify with Code Editor.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Private Sub InitializeComponent()
        End Sub

#End Region

#Region " PROPERTIES HIDDEN AT THE DATALAYER "
        'here we list the properties we want to hide from db-unbound datalayers
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <System.ComponentModel.Browsable(False)> _
        Overrides Property RequiredFields() As MicroFour.StrataFrame.Business.RequiredFieldsCollection
            Get
                Return MyBase.RequiredFields
            End Get
            Set(ByVal Value As MicroFour.StrataFrame.Business.RequiredFieldsCollection)
                MyBase.RequiredFields = Value
            End Set
        End Property
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        Public Overrides Property ParentRelationship() As MicroFour.StrataFrame.Business.IBusinessParentRelationship
            Get
                Return MyBase.ParentRelationship
            End Get
            Set(ByVal Value As MicroFour.StrataFrame.Business.IBusinessParentRelationship)
                MyBase.ParentRelationship = Value
            End Set
        End Property
#End Region

#Region " CONSTANT PROPERTY OVERRIDES "
        Protected Overrides ReadOnly Property AllFieldNames() As String
            Get
                Return "[cust_pk],[cust_Company],[cust_Prefix],[cust_FirstName],[cust_MiddleName],[cust_LastName],[cust_Suffix],[cust_Address1],[cust_Address2],[cust_City],[cust_State],[cust_Postal],[cust_Country],[cust_Email],[cust_PhoneDay],[cust_PhoneDayType],[cust_PhoneNight],[cust_PhoneNightType],[cust_Created],[cust_Version]"
            End Get
        End Property
        Public Overrides ReadOnly Property Database() As String
            Get
                Return "StrataFrameSample"
            End Get
        End Property
        Public Overloads Overrides ReadOnly Property PrimaryKeyFields() As String()
            Get
                Return _PrimaryKeyFields
            End Get
        End Property
        Public Overrides ReadOnly Property TableName() As String
            Get
                Return "Customers"
            End Get
        End Property
        Public Overrides ReadOnly Property TableSchema() As String
            Get
                Return "dbo"
            End Get
        End Property
        Protected Overrides Function CreateTableSchema() As System.Data.DataColumn()
            Dim Columns(19) As System.Data.DataColumn
            Columns(0) = New DataColumn("cust_pk", GetType(Integer))
            Columns(1) = New DataColumn("cust_Company", GetType(String))
            Columns(2) = New DataColumn("cust_Prefix", GetType(String))
            Columns(3) = New DataColumn("cust_FirstName", GetType(String))
            Columns(4) = New DataColumn("cust_MiddleName", GetType(String))
            Columns(5) = New DataColumn("cust_LastName", GetType(String))
            Columns(6) = New DataColumn("cust_Suffix", GetType(String))
            Columns(7) = New DataColumn("cust_Address1", GetType(String))
            Columns(8) = New DataColumn("cust_Address2", GetType(String))
            Columns(9) = New DataColumn("cust_City", GetType(String))
            Columns(10) = New DataColumn("cust_State", GetType(String))
            Columns(11) = New DataColumn("cust_Postal", GetType(String))
            Columns(12) = New DataColumn("cust_Country", GetType(String))
            Columns(13) = New DataColumn("cust_Email", GetType(String))
            Columns(14) = New DataColumn("cust_PhoneDay", GetType(String))
            Columns(15) = New DataColumn("cust_PhoneDayType", GetType(Integer))
            Columns(16) = New DataColumn("cust_PhoneNight", GetType(String))
            Columns(17) = New DataColumn("cust_PhoneNightType", GetType(Integer))
            Columns(18) = New DataColumn("cust_Created", GetType(Date))
            Columns(19) = New DataColumn("cust_Version", GetType(Integer))
            Return Columns
        End Function

        'Overloaded function to add a broken rule for a Field
        Protected Shadows Sub AddBrokenRule(ByVal Field As BOTESTFieldNames, ByVal ErrorMessage As String)
            MyBase.AddBrokenRule(CType(Field, System.Enum), ErrorMessage)
        End Sub

        'overloaded method to add a broken rule by Fieldname
        Protected Shadows Sub AddBrokenRule(ByVal FieldName As String, ByVal ErrorMessage As String)
            MyBase.AddBrokenRule(FieldName, ErrorMessage)
        End Sub

        'Overloaded function to add a broken rule for a Field
        Protected Shadows Sub AddBrokenRuleByKey(ByVal Field As BOTESTFieldNames, ByVal ErrorMessageKey As String)
            MyBase.AddBrokenRuleByKey(CType(Field, System.Enum), ErrorMessageKey)
        End Sub

        'overloaded method to add a broken rule by Fieldname
        Protected Shadows Sub AddBrokenRuleByKey(ByVal FieldName As String, ByVal ErrorMessageKey As String)
            MyBase.AddBrokenRuleByKey(FieldName, ErrorMessageKey)
        End Sub
        Public Overrides ReadOnly Property AllFieldsList() As System.Collections.Generic.List(Of String)
            Get
                Return _AllFieldsList
            End Get
        End Property
        Public Overrides ReadOnly Property FieldDbTypes() As System.Collections.Generic.Dictionary(Of String, DbType)
            Get
                Return _FieldDbTypes
            End Get
        End Property
        Public Overrides ReadOnly Property FieldEnums() As MicroFour.StrataFrame.Business.BusinessLayerFieldEnumDictionary
            Get
                Return _FieldEnums
            End Get
        End Property
        Public Overrides ReadOnly Property FieldLengths() As System.Collections.Generic.Dictionary(Of String, Integer)
            Get
                Return _FieldLengths
            End Get
        End Property
        Public Overrides ReadOnly Property FieldNativeDbTypes() As System.Collections.Generic.Dictionary(Of String, Integer)
            Get
                Return _FieldNativeDbTypes
            End Get
        End Property
        Public Overrides ReadOnly Property FieldPermissionKeys() As System.Collections.Generic.Dictionary(Of String, String)
            Get
                Return _FieldPermissionKeys
            End Get
        End Property
#End Region

#Region " FIELD PROPERTIES "
        <System.ComponentModel.Description("cust_pk")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_pk() As Integer
            Get
                Return CType(CurrentRow("cust_pk"), Integer)
            End Get
            Set(ByVal Value As Integer)
                CurrentRow("cust_pk") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Company")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Company() As String
            Get
                Return CType(CurrentRow("cust_Company"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Company") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Prefix")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Prefix() As String
            Get
                Return CType(CurrentRow("cust_Prefix"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Prefix") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_FirstName")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_FirstName() As String
            Get
                Return CType(CurrentRow("cust_FirstName"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_FirstName") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_MiddleName")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_MiddleName() As String
            Get
                Return CType(CurrentRow("cust_MiddleName"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_MiddleName") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_LastName")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_LastName() As String
            Get
                Return CType(CurrentRow("cust_LastName"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_LastName") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Suffix")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Suffix() As String
            Get
                Return CType(CurrentRow("cust_Suffix"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Suffix") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Address1")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Address1() As String
            Get
                Return CType(CurrentRow("cust_Address1"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Address1") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Address2")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Address2() As String
            Get
                Return CType(CurrentRow("cust_Address2"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Address2") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_City")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_City() As String
            Get
                Return CType(CurrentRow("cust_City"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_City") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_State")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_State() As String
            Get
                Return CType(CurrentRow("cust_State"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_State") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Postal")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Postal() As String
            Get
                Return CType(CurrentRow("cust_Postal"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Postal") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Country")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Country() As String
            Get
                Return CType(CurrentRow("cust_Country"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Country") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Email")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Email() As String
            Get
                Return CType(CurrentRow("cust_Email"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_Email") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_PhoneDay")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_PhoneDay() As String
            Get
                Return CType(CurrentRow("cust_PhoneDay"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_PhoneDay") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_PhoneDayType")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_PhoneDayType() As Integer
            Get
                Return CType(CurrentRow("cust_PhoneDayType"), Integer)
            End Get
            Set(ByVal Value As Integer)
                CurrentRow("cust_PhoneDayType") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_PhoneNight")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_PhoneNight() As String
            Get
                Return CType(CurrentRow("cust_PhoneNight"), String)
            End Get
            Set(ByVal Value As String)
                CurrentRow("cust_PhoneNight") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_PhoneNightType")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_PhoneNightType() As Integer
            Get
                Return CType(CurrentRow("cust_PhoneNightType"), Integer)
            End Get
            Set(ByVal Value As Integer)
                CurrentRow("cust_PhoneNightType") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Created")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Created() As Date
            Get
                Return CType(CurrentRow("cust_Created"), Date)
            End Get
            Set(ByVal Value As Date)
                CurrentRow("cust_Created") = Value
            End Set
        End Property
        <System.ComponentModel.Description("cust_Version")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
        <MicroFour.StrataFrame.UI.Windows.Forms.BusinessFieldDisplayInEditorAttribute()> _
        Public Property cust_Version() As Integer
            Get
                Return CType(CurrentRow("cust_Version"), Integer)
            End Get
            Set(ByVal Value As Integer)
                CurrentRow("cust_Version") = Value
            End Set
        End Property
#End Region

        Public Enum BOTESTFieldNames
            cust_pk
            cust_Company
            cust_Prefix
            cust_FirstName
            cust_MiddleName
            cust_LastName
            cust_Suffix
            cust_Address1
            cust_Address2
            cust_City
            cust_State
            cust_Postal
            cust_Country
            cust_Email
            cust_PhoneDay
            cust_PhoneDayType
            cust_PhoneNight
            cust_PhoneNightType
            cust_Created
            cust_Version
            CUSTOM_FIELD
        End Enum

        Public Overrides Function GetFieldEnumType() As System.Type
            Return GetType(BOTESTFieldNames)
        End Function

        Protected Overrides Function CreateNewFieldSecurityEventArgs(ByVal Field As System.Enum, ByVal CustomField As String, ByVal PermissionKey As String, ByVal Perm As MicroFour.StrataFrame.Security.PermissionInfo) As MicroFour.StrataFrame.Business.CheckFieldSecurityEventArgsBase
            Return New MicroFour.StrataFrame.Business.CheckFieldSecurityEventArgs(Of BOTESTFieldNames)(Field, CustomField, PermissionKey, Perm)
        End Function
        Public Event CheckFieldSecurity(ByVal sender As Object, ByVal e As MicroFour.StrataFrame.Business.CheckFieldSecurityEventArgs(Of BOTESTFieldNames))
        Protected Overrides Sub OnCheckFieldSecurity(ByVal e As MicroFour.StrataFrame.Business.CheckFieldSecurityEventArgsBase)
            RaiseEvent CheckFieldSecurity(Me, CType(e, MicroFour.StrataFrame.Business.CheckFieldSecurityEventArgs(Of BOTESTFieldNames)))
        End Sub
        Private Shared _PrimaryKeyFields As String() = New String() {"cust_pk"}
        Private Shared _AllFieldsList As System.Collections.Generic.List(Of String)
        Private Shared _FieldDbTypes As System.Collections.Generic.Dictionary(Of String, DbType)
        Private Shared _FieldEnums As MicroFour.StrataFrame.Business.BusinessLayerFieldEnumDictionary
        Private Shared _FieldLengths As System.Collections.Generic.Dictionary(Of String, Integer)
        Private Shared _FieldNativeDbTypes As System.Collections.Generic.Dictionary(Of String, Integer)
        Private Shared _FieldPermissionKeys As System.Collections.Generic.Dictionary(Of String, String)
#Region " DESCRIPTION MODIFICATIONS "
        'these are properties which may be modified to alter component behavior.  For instance,
        'a Field property may be hidden from a designer, or a datalayer default sort order
        '(.DefaultSortString) might be set to the Name field.
        Private Shared _AreCustomDescriptorsEvaluated As Boolean = False
        Private Shared _PropertyDescriptors As MicroFour.StrataFrame.Business.PropertyDescriptorDictionary
        Private Shared _ComponentType As Type = GetType(BOTEST)

        Shared Sub New()
            _PropertyDescriptors = New MicroFour.StrataFrame.Business.PropertyDescriptorDictionary(20 + 5)
            _PropertyDescriptors.Add("cust_pk", New Field_cust_pk_Descriptor())
            _PropertyDescriptors.Add("cust_Company", New Field_cust_Company_Descriptor())
            _PropertyDescriptors.Add("cust_Prefix", New Field_cust_Prefix_Descriptor())
            _PropertyDescriptors.Add("cust_FirstName", New Field_cust_FirstName_Descriptor())
            _PropertyDescriptors.Add("cust_MiddleName", New Field_cust_MiddleName_Descriptor())
            _PropertyDescriptors.Add("cust_LastName", New Field_cust_LastName_Descriptor())
            _PropertyDescriptors.Add("cust_Suffix", New Field_cust_Suffix_Descriptor())
            _PropertyDescriptors.Add("cust_Address1", New Field_cust_Address1_Descriptor())
            _PropertyDescriptors.Add("cust_Address2", New Field_cust_Address2_Descriptor())
            _PropertyDescriptors.Add("cust_City", New Field_cust_City_Descriptor())
            _PropertyDescriptors.Add("cust_State", New Field_cust_State_Descriptor())
            _PropertyDescriptors.Add("cust_Postal", New Field_cust_Postal_Descriptor())
            _PropertyDescriptors.Add("cust_Country", New Field_cust_Country_Descriptor())
            _PropertyDescriptors.Add("cust_Email", New Field_cust_Email_Descriptor())
            _PropertyDescriptors.Add("cust_PhoneDay", New Field_cust_PhoneDay_Descriptor())
            _PropertyDescriptors.Add("cust_PhoneDayType", New Field_cust_PhoneDayType_Descriptor())
            _PropertyDescriptors.Add("cust_PhoneNight", New Field_cust_PhoneNight_Descriptor())
            _PropertyDescriptors.Add("cust_PhoneNightType", New Field_cust_PhoneNightType_Descriptor())
            _PropertyDescriptors.Add("cust_Created", New Field_cust_Created_Descriptor())
            _PropertyDescriptors.Add("cust_Version", New Field_cust_Version_Descriptor())

            _AllFieldsList = New System.Collections.Generic.List(Of String)(20)
            _AllFieldsList.Add("cust_pk")
            _AllFieldsList.Add("cust_Company")
            _AllFieldsList.Add("cust_Prefix")
            _AllFieldsList.Add("cust_FirstName")
            _AllFieldsList.Add("cust_MiddleName")
            _AllFieldsList.Add("cust_LastName")
            _AllFieldsList.Add("cust_Suffix")
            _AllFieldsList.Add("cust_Address1")
            _AllFieldsList.Add("cust_Address2")
            _AllFieldsList.Add("cust_City")
            _AllFieldsList.Add("cust_State")
            _AllFieldsList.Add("cust_Postal")
            _AllFieldsList.Add("cust_Country")
            _AllFieldsList.Add("cust_Email")
            _AllFieldsList.Add("cust_PhoneDay")
            _AllFieldsList.Add("cust_PhoneDayType")
            _AllFieldsList.Add("cust_PhoneNight")
            _AllFieldsList.Add("cust_PhoneNightType")
            _AllFieldsList.Add("cust_Created")
            _AllFieldsList.Add("cust_Version")

            _FieldDbTypes = New System.Collections.Generic.Dictionary(Of String, DbType)(20)
            _FieldDbTypes.Add("cust_pk", DbType.Int32)
            _FieldDbTypes.Add("cust_Company", DbType.String)
            _FieldDbTypes.Add("cust_Prefix", DbType.String)
            _FieldDbTypes.Add("cust_FirstName", DbType.String)
            _FieldDbTypes.Add("cust_MiddleName", DbType.String)
            _FieldDbTypes.Add("cust_LastName", DbType.String)
            _FieldDbTypes.Add("cust_Suffix", DbType.String)
            _FieldDbTypes.Add("cust_Address1", DbType.String)
            _FieldDbTypes.Add("cust_Address2", DbType.String)
            _FieldDbTypes.Add("cust_City", DbType.String)
            _FieldDbTypes.Add("cust_State", DbType.String)
            _FieldDbTypes.Add("cust_Postal", DbType.AnsiString)
            _FieldDbTypes.Add("cust_Country", DbType.String)
            _FieldDbTypes.Add("cust_Email", DbType.AnsiString)
            _FieldDbTypes.Add("cust_PhoneDay", DbType.AnsiString)
            _FieldDbTypes.Add("cust_PhoneDayType", DbType.Int32)
            _FieldDbTypes.Add("cust_PhoneNight", DbType.AnsiString)
            _FieldDbTypes.Add("cust_PhoneNightType", DbType.Int32)
            _FieldDbTypes.Add("cust_Created", DbType.DateTime)
            _FieldDbTypes.Add("cust_Version", DbType.Int32)

            _FieldEnums = New MicroFour.StrataFrame.Business.BusinessLayerFieldEnumDictionary(21)
            _FieldEnums.Add("cust_pk", BOTESTFieldNames.cust_pk)
            _FieldEnums.Add("cust_Company", BOTESTFieldNames.cust_Company)
            _FieldEnums.Add("cust_Prefix", BOTESTFieldNames.cust_Prefix)
            _FieldEnums.Add("cust_FirstName", BOTESTFieldNames.cust_FirstName)
            _FieldEnums.Add("cust_MiddleName", BOTESTFieldNames.cust_MiddleName)
            _FieldEnums.Add("cust_LastName", BOTESTFieldNames.cust_LastName)
            _FieldEnums.Add("cust_Suffix", BOTESTFieldNames.cust_Suffix)
            _FieldEnums.Add("cust_Address1", BOTESTFieldNames.cust_Address1)
            _FieldEnums.Add("cust_Address2", BOTESTFieldNames.cust_Address2)
            _FieldEnums.Add("cust_City", BOTESTFieldNames.cust_City)
            _FieldEnums.Add("cust_State", BOTESTFieldNames.cust_State)
            _FieldEnums.Add("cust_Postal", BOTESTFieldNames.cust_Postal)
            _FieldEnums.Add("cust_Country", BOTESTFieldNames.cust_Country)
            _FieldEnums.Add("cust_Email", BOTESTFieldNames.cust_Email)
            _FieldEnums.Add("cust_PhoneDay", BOTESTFieldNames.cust_PhoneDay)
            _FieldEnums.Add("cust_PhoneDayType", BOTESTFieldNames.cust_PhoneDayType)
            _FieldEnums.Add("cust_PhoneNight", BOTESTFieldNames.cust_PhoneNight)
            _FieldEnums.Add("cust_PhoneNightType", BOTESTFieldNames.cust_PhoneNightType)
            _FieldEnums.Add("cust_Created", BOTESTFieldNames.cust_Created)
            _FieldEnums.Add("cust_Version", BOTESTFieldNames.cust_Version)
            _FieldEnums.Add("CUSTOM_FIELD", BOTESTFieldNames.CUSTOM_FIELD)

            _FieldLengths = New System.Collections.Generic.Dictionary(Of String, Integer)(20)
            _FieldLengths.Add("cust_pk", 0)
            _FieldLengths.Add("cust_Company", 150)
            _FieldLengths.Add("cust_Prefix", 20)
            _FieldLengths.Add("cust_FirstName", 60)
            _FieldLengths.Add("cust_MiddleName", 60)
            _FieldLengths.Add("cust_LastName", 60)
            _FieldLengths.Add("cust_Suffix", 20)
            _FieldLengths.Add("cust_Address1", 150)
            _FieldLengths.Add("cust_Address2", 150)
            _FieldLengths.Add("cust_City", 60)
            _FieldLengths.Add("cust_State", 128)
            _FieldLengths.Add("cust_Postal", 20)
            _FieldLengths.Add("cust_Country", 120)
            _FieldLengths.Add("cust_Email", 100)
            _FieldLengths.Add("cust_PhoneDay", 20)
            _FieldLengths.Add("cust_PhoneDayType", 0)
            _FieldLengths.Add("cust_PhoneNight", 20)
            _FieldLengths.Add("cust_PhoneNightType", 0)
            _FieldLengths.Add("cust_Created", 0)
            _FieldLengths.Add("cust_Version", 0)

            _FieldNativeDbTypes = New System.Collections.Generic.Dictionary(Of String, Integer)(20)
            _FieldNativeDbTypes.Add("cust_pk", 8)
            _FieldNativeDbTypes.Add("cust_Company", 12)
            _FieldNativeDbTypes.Add("cust_Prefix", 12)
            _FieldNativeDbTypes.Add("cust_FirstName", 12)
            _FieldNativeDbTypes.Add("cust_MiddleName", 12)
            _FieldNativeDbTypes.Add("cust_LastName", 12)
            _FieldNativeDbTypes.Add("cust_Suffix", 12)
            _FieldNativeDbTypes.Add("cust_Address1", 12)
            _FieldNativeDbTypes.Add("cust_Address2", 12)
            _FieldNativeDbTypes.Add("cust_City", 12)
            _FieldNativeDbTypes.Add("cust_State", 12)
            _FieldNativeDbTypes.Add("cust_Postal", 22)
            _FieldNativeDbTypes.Add("cust_Country", 12)
            _FieldNativeDbTypes.Add("cust_Email", 22)
            _FieldNativeDbTypes.Add("cust_PhoneDay", 22)
            _FieldNativeDbTypes.Add("cust_PhoneDayType", 8)
            _FieldNativeDbTypes.Add("cust_PhoneNight", 22)
            _FieldNativeDbTypes.Add("cust_PhoneNightType", 8)
            _FieldNativeDbTypes.Add("cust_Created", 4)
            _FieldNativeDbTypes.Add("cust_Version", 8)

            _FieldPermissionKeys = New System.Collections.Generic.Dictionary(Of String, String)(20)
        End Sub

        'descriptor classes
        Private Class Field_cust_pk_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(Integer)
            Sub New()
                MyBase.New("cust_pk")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_pk
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_pk = CType(Value, Integer)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Company_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Company")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Company
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Company = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Prefix_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Prefix")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Prefix
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Prefix = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_FirstName_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_FirstName")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_FirstName
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_FirstName = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_MiddleName_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_MiddleName")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_MiddleName
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_MiddleName = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_LastName_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_LastName")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_LastName
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_LastName = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Suffix_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Suffix")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Suffix
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Suffix = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Address1_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Address1")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Address1
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Address1 = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Address2_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Address2")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Address2
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Address2 = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_City_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_City")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_City
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_City = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_State_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_State")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_State
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_State = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Postal_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Postal")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Postal
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Postal = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Country_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Country")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Country
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Country = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Email_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_Email")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Email
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Email = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_PhoneDay_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_PhoneDay")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_PhoneDay
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_PhoneDay = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_PhoneDayType_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(Integer)
            Sub New()
                MyBase.New("cust_PhoneDayType")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_PhoneDayType
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_PhoneDayType = CType(Value, Integer)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_PhoneNight_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(String)
            Sub New()
                MyBase.New("cust_PhoneNight")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_PhoneNight
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_PhoneNight = CType(Value, String)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_PhoneNightType_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(Integer)
            Sub New()
                MyBase.New("cust_PhoneNightType")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_PhoneNightType
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_PhoneNightType = CType(Value, Integer)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Created_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(Date)
            Sub New()
                MyBase.New("cust_Created")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Created
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Created = CType(Value, Date)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class
        Private Class Field_cust_Version_Descriptor : Inherits MicroFour.StrataFrame.Business.FieldPropertyDescriptor
            Private _PropertyType As Type = GetType(Integer)
            Sub New()
                MyBase.New("cust_Version")
            End Sub
            Public Overrides Function GetValue(ByVal component As Object) As Object
                Return CType(component, BOTEST).cust_Version
            End Function
            Public Overrides Sub SetValue(ByVal component As Object, ByVal Value As Object)
                CType(component, BOTEST).cust_Version = CType(Value, Integer)
            End Sub
            Public Overrides ReadOnly Property PropertyType() As System.Type
                Get
                    Return _PropertyType
                End Get
            End Property
            Public Overrides ReadOnly Property ComponentType() As System.Type
                Get
                    Return _ComponentType
                End Get
            End Property
        End Class

        Protected Overrides ReadOnly Property AreCustomDescriptorsEvaluated() As Boolean
            Get
                'copy current value and assign True
                AreCustomDescriptorsEvaluated = _AreCustomDescriptorsEvaluated
                _AreCustomDescriptorsEvaluated = True
            End Get
        End Property

        Protected Overrides ReadOnly Property PropertyDescriptors() As MicroFour.StrataFrame.Business.PropertyDescriptorDictionary
            Get
                Return _PropertyDescriptors
            End Get
        End Property
#End Region 'CUSTOM DESCRIPTOR MODIFICATIONS

    End Class
