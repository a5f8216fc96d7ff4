Option Strict Off
Option Explicit On

Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: EdmRelationshipAttribute("SI_DBModel", "FK_BillInfo_Customer", "Customer", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Customer), "BillInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(BillInfo))>
<Assembly: EdmRelationshipAttribute("SI_DBModel", "FK_OrderInfo_Customer", "Customer", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Customer), "OrderInfo", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(OrderInfo))>
<Assembly: EdmRelationshipAttribute("SI_DBModel", "FK_Stock_Product", "Product", System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Product), "Stock", System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Stock))>

<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="sysdiagram")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class sysdiagram
    Inherits EntityObject

    '''<summary>
    ''' Create a new sysdiagram object.
    '''</summary>
    '''<param name="name">Initial value of the name property.</param>
    '''<param name="principal_id">Initial value of the principal_id property.</param>
    '''<param name="diagram_id">Initial value of the diagram_id property.</param>
    Public Shared Function Createsysdiagram(name As String, principal_id As Integer, diagram_id As Integer) As sysdiagram
        Dim sysdiagram As New sysdiagram()
        sysdiagram.name = name
        sysdiagram.principal_id = principal_id
        sysdiagram.diagram_id = diagram_id
        Return sysdiagram
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(value As String)
            ReportPropertyChanging("name")
            _name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("name")
        End Set
    End Property
    Private _name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property principal_id() As Integer
        Get
            Return _principal_id
        End Get
        Set(value As Integer)
            ReportPropertyChanging("principal_id")
            _principal_id = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("principal_id")
        End Set
    End Property
    Private _principal_id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property diagram_id() As Integer
        Get
            Return _diagram_id
        End Get
        Set(value As Integer)
            If (_diagram_id <> value) Then
                ReportPropertyChanging("diagram_id")
                _diagram_id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("diagram_id")
            End If
        End Set
    End Property
    Private _diagram_id As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property version() As Nullable(Of Integer)
        Get
            Return _version
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("version")
            _version = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("version")
        End Set
    End Property
    Private _version As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property definition() As Byte()
        Get
            Return StructuralObject.GetValidValue(_definition)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("definition")
            _definition = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("definition")
        End Set
    End Property
    Private _definition As Byte()

End Class

<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="User")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class User
    Inherits EntityObject

    '''<summary>
    ''' Create a new User object.
    '''</summary>
    '''<param name="userName">Initial value of the UserName property.</param>
    Public Shared Function CreateUser(userName As String) As User
        Dim [User] As New User()
        [User].UserName = userName
        Return [User]
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property UserName() As String
        Get
            Return _UserName
        End Get
        Set(value As String)
            If (_UserName <> value) Then
                ReportPropertyChanging("UserName")
                _UserName = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("UserName")
            End If
        End Set
    End Property
    Private _UserName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(value As String)
            ReportPropertyChanging("Password")
            _Password = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Password")
        End Set
    End Property
    Private _Password As String

End Class

<EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Vendor")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class Vendor
    Inherits EntityObject

    '''<summary>
    ''' Create a new Vendor object.
    '''</summary>
    '''<param name="vendorID">Initial value of the VendorID property.</param>
    Public Shared Function CreateVendor(vendorID As String) As Vendor
        Dim vendor1 As New Vendor()
        vendor1.VendorID = vendorID
        Return vendor1
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property VendorID() As String
        Get
            Return _VendorID
        End Get
        Set(value As String)
            If (_VendorID <> value) Then
                ReportPropertyChanging("VendorID")
                _VendorID = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("VendorID")
            End If
        End Set
    End Property
    Private _VendorID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Address() As String
        Get
            Return _Address
        End Get
        Set(value As String)
            ReportPropertyChanging("Address")
            _Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address")
        End Set
    End Property
    Private _Address As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Landmark() As String
        Get
            Return _Landmark
        End Get
        Set(value As String)
            ReportPropertyChanging("Landmark")
            _Landmark = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Landmark")
        End Set
    End Property
    Private _Landmark As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Phone() As String
        Get
            Return _Phone
        End Get
        Set(value As String)
            ReportPropertyChanging("Phone")
            _Phone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Email() As String
        Get
            Return _Email
        End Get
        Set(value As String)
            ReportPropertyChanging("Email")
            _Email = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property MobileNo() As String
        Get
            Return _MobileNo
        End Get
        Set(value As String)
            ReportPropertyChanging("MobileNo")
            _MobileNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MobileNo")
        End Set
    End Property
    Private _MobileNo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FaxNo() As String
        Get
            Return _FaxNo
        End Get
        Set(value As String)
            ReportPropertyChanging("FaxNo")
            _FaxNo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FaxNo")
        End Set
    End Property
    Private _FaxNo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

End Class
