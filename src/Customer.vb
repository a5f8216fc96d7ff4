Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Customer entity mapped to SI_DBModel.Customer. IsReference:=true makes
''' DataContractSerializer write a shared object once and refer to it afterwards, so the
''' Customer to OrderInfo back-links serialize without looping. The B_ and S_ groups are
''' separate nullable columns, and nothing in this class copies one group into the other.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Customer"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Customer
    Inherits EntityObject
    
    '<summary>
    '''' Create a new Customer object.
    '''' </summary>
    '''' <param name="customerNo">Initial value of the CustomerNo property.</param>
    Public Shared Function CreateCustomer(ByVal customerNo As String) As Customer
        ' Only the key is set, and every other scalar stays Nothing, which the nullable
        ' columns accept. The key setter compares with VB string rules, where Nothing equals
        ' "". Passing Nothing or "" here therefore skips the assignment and leaves the key
        ' Nothing without raising an error.
        Dim newCustomer As New Customer
        newCustomer.CustomerNo = customerNo
        Return newCustomer
    End Function
'''' <summary>
    '''' There are no comments for Property B_Name in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_Name() As String
        Get
            Return Me._B_Name
        End Get
        Set
            ' ReportPropertyChanging must run before the field is written so the change
            ' tracker can keep the original value. ReportPropertyChanged after it marks the
            ' property modified. Calling Changed without a preceding Changing raises an error.
            ' Dropping both means the new value is never recorded as a change.
            Me.ReportPropertyChanging("B_Name")
            ' isNullable is true, so Nothing is accepted and kept as is. Unlike the key
            ' setter, there is no equality check, so reassigning the same value still reports
            ' a change.
            Me._B_Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_Name")
        End Set
    End Property
    Private _B_Name As String
'''' <summary>
    '''' There are no comments for Property B_Address in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_Address() As String
        Get
            Return Me._B_Address
        End Get
        Set
            Me.ReportPropertyChanging("B_Address")
            Me._B_Address = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_Address")
        End Set
    End Property
    Private _B_Address As String
'''' <summary>
    '''' There are no comments for Property B_Landmark in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_Landmark() As String
        Get
            Return Me._B_Landmark
        End Get
        Set
            Me.ReportPropertyChanging("B_Landmark")
            Me._B_Landmark = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_Landmark")
        End Set
    End Property
    Private _B_Landmark As String
'''' <summary>
    '''' There are no comments for Property B_city in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_city() As String
        Get
            Return Me._B_city
        End Get
        Set
            Me.ReportPropertyChanging("B_city")
            Me._B_city = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_city")
        End Set
    End Property
    Private _B_city As String
'''' <summary>
    '''' There are no comments for Property B_state in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_state() As String
        Get
            Return Me._B_state
        End Get
        Set
            Me.ReportPropertyChanging("B_state")
            Me._B_state = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_state")
        End Set
    End Property
    Private _B_state As String
'''' <summary>
    '''' There are no comments for Property B_zipcode in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property B_zipcode() As String
        Get
            Return Me._B_zipcode
        End Get
        Set
            Me.ReportPropertyChanging("B_zipcode")
            Me._B_zipcode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("B_zipcode")
        End Set
    End Property
    Private _B_zipcode As String
'''' <summary>
    '''' There are no comments for Property S_Name in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_Name() As String
        Get
            Return Me._S_Name
        End Get
        Set
            Me.ReportPropertyChanging("S_Name")
            Me._S_Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_Name")
        End Set
    End Property
    Private _S_Name As String
'''' <summary>
    '''' There are no comments for Property S_address in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_address() As String
        Get
            Return Me._S_address
        End Get
        Set
            Me.ReportPropertyChanging("S_address")
            Me._S_address = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_address")
        End Set
    End Property
    Private _S_address As String
'''' <summary>
    '''' There are no comments for Property S_landmark in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_landmark() As String
        Get
            Return Me._S_landmark
        End Get
        Set
            Me.ReportPropertyChanging("S_landmark")
            Me._S_landmark = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_landmark")
        End Set
    End Property
    Private _S_landmark As String
'''' <summary>
    '''' There are no comments for Property S_city in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_city() As String
        Get
            Return Me._S_city
        End Get
        Set
            Me.ReportPropertyChanging("S_city")
            Me._S_city = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_city")
        End Set
    End Property
    Private _S_city As String
'''' <summary>
    '''' There are no comments for Property S_state in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_state() As String
        Get
            Return Me._S_state
        End Get
        Set
            Me.ReportPropertyChanging("S_state")
            Me._S_state = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_state")
        End Set
    End Property
    Private _S_state As String
'''' <summary>
    '''' There are no comments for Property S_zipcode in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property S_zipcode() As String
        Get
            Return Me._S_zipcode
        End Get
        Set
            Me.ReportPropertyChanging("S_zipcode")
            Me._S_zipcode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("S_zipcode")
        End Set
    End Property
    Private _S_zipcode As String
'''' <summary>
    '''' There are no comments for Property CustomerNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CustomerNo() As String
        Get
            Return Me._CustomerNo
        End Get
        Set
            ' The guard stops a reassignment of the current key from reporting a change. EF
            ' rejects a key change once the entity is tracked as unchanged or modified.
            ' Because VB treats Nothing and "" as equal, either value on a fresh object skips
            ' the whole block.
            If (Me._CustomerNo <> value) Then
                Me.ReportPropertyChanging("CustomerNo")
                ' isNullable is false, so replacing a non-empty key with Nothing raises a
                ' ConstraintException at this call.
                Me._CustomerNo = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("CustomerNo")
            End If
        End Set
    End Property
    Private _CustomerNo As String
'''' <summary>
    '''' There are no comments for Property Phone in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me.ReportPropertyChanging("Phone")
            Me._Phone = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String
'''' <summary>
    '''' There are no comments for Property Email in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
'''' <summary>
    '''' There are no comments for Property MobileNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MobileNo() As String
        Get
            Return Me._MobileNo
        End Get
        Set
            Me.ReportPropertyChanging("MobileNo")
            Me._MobileNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("MobileNo")
        End Set
    End Property
    Private _MobileNo As String
'''' <summary>
    '''' There are no comments for Property FaxNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FaxNo() As String
        Get
            Return Me._FaxNo
        End Get
        Set
            Me.ReportPropertyChanging("FaxNo")
            Me._FaxNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FaxNo")
        End Set
    End Property
    Private _FaxNo As String
'''' <summary>
    '''' There are no comments for Property Notes in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Notes() As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
'''' <summary>
    '''' There are no comments for BillInfoes in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_BillInfo_Customer", "BillInfo")>  _
    Public Property BillInfoes() As EntityCollection(Of BillInfo)
        Get
            ' XmlIgnore and SoapIgnore keep this relationship out of XML and SOAP output,
            ' while DataMember keeps it in DataContract output. Adding to the returned
            ' collection relates a BillInfo to this Customer through FK_BillInfo_Customer.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of BillInfo)("SI_DBModel.FK_BillInfo_Customer", "BillInfo")
        End Get
        Set
            ' Nothing is ignored, so assigning Nothing neither clears nor replaces the
            ' collection. A non-null value is handed to InitializeRelatedCollection, which is
            ' the path deserializers use.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of BillInfo)("SI_DBModel.FK_BillInfo_Customer", "BillInfo", value)
            End If
        End Set
    End Property
'''' <summary>
    '''' There are no comments for OrderInfoes in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_OrderInfo_Customer", "OrderInfo")>  _
    Public Property OrderInfoes() As EntityCollection(Of OrderInfo)
        Get
            ' The relationship and role names are plain strings and must match those used by
            ' OrderInfo.Customer. A mismatch fails only at runtime, not at compile time.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of OrderInfo)("SI_DBModel.FK_OrderInfo_Customer", "OrderInfo")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of OrderInfo)("SI_DBModel.FK_OrderInfo_Customer", "OrderInfo", value)
            End If
        End Set
    End Property
End Class
