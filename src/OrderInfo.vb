Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Order entity keyed by OrderNo. CustomerName is its own column, and nothing in this class
''' reads it from the related Customer. The amounts are Integer while TaxPercentage is Double,
''' so fractional money cannot be held in SubTotal, TaxAmount or TotalAmount.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="OrderInfo"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class OrderInfo
    Inherits EntityObject
    
    '<summary>
    '''' Create a new OrderInfo object.
    '''' </summary>
    '''' <param name="orderNo">Initial value of the OrderNo property.</param>
    Public Shared Function CreateOrderInfo(ByVal orderNo As String) As OrderInfo
        Dim newOrderInfo As New OrderInfo
        newOrderInfo.OrderNo = orderNo
        Return newOrderInfo
    End Function
'''' <summary>
    '''' There are no comments for Property OrderNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property OrderNo() As String
        Get
            Return Me._OrderNo
        End Get
        Set
            If (Me._OrderNo <> value) Then
                Me.ReportPropertyChanging("OrderNo")
                Me._OrderNo = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("OrderNo")
            End If
        End Set
    End Property
    Private _OrderNo As String
'''' <summary>
    '''' There are no comments for Property OrderDate in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderDate() As String
        Get
            ' OrderDate is a String, so no date format is enforced. Sorting or comparing by it
            ' is textual, which puts "10/01" before "9/01".
            Return Me._OrderDate
        End Get
        Set
            Me.ReportPropertyChanging("OrderDate")
            Me._OrderDate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderDate")
        End Set
    End Property
    Private _OrderDate As String
'''' <summary>
    '''' There are no comments for Property OrderStatus in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OrderStatus() As String
        Get
            Return Me._OrderStatus
        End Get
        Set
            Me.ReportPropertyChanging("OrderStatus")
            Me._OrderStatus = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("OrderStatus")
        End Set
    End Property
    Private _OrderStatus As String
'''' <summary>
    '''' There are no comments for Property CustomerNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CustomerNo() As String
        Get
            Return Me._CustomerNo
        End Get
        Set
            Me.ReportPropertyChanging("CustomerNo")
            Me._CustomerNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CustomerNo")
        End Set
    End Property
    Private _CustomerNo As String
'''' <summary>
    '''' There are no comments for Property CustomerName in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CustomerName() As String
        Get
            Return Me._CustomerName
        End Get
        Set
            Me.ReportPropertyChanging("CustomerName")
            Me._CustomerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CustomerName")
        End Set
    End Property
    Private _CustomerName As String
'''' <summary>
    '''' There are no comments for Property SubTotal in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SubTotal() As Nullable(Of Integer)
        Get
            Return Me._SubTotal
        End Get
        Set
            Me.ReportPropertyChanging("SubTotal")
            ' SetValidValue passes Nothing through for a Nullable(Of Integer), so a missing
            ' amount stays distinct from 0.
            Me._SubTotal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SubTotal")
        End Set
    End Property
    Private _SubTotal As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Property TaxPercentage in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TaxPercentage() As Nullable(Of Double)
        Get
            Return Me._TaxPercentage
        End Get
        Set
            Me.ReportPropertyChanging("TaxPercentage")
            Me._TaxPercentage = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TaxPercentage")
        End Set
    End Property
    Private _TaxPercentage As Nullable(Of Double)
'''' <summary>
    '''' There are no comments for Property TaxAmount in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TaxAmount() As Nullable(Of Integer)
        Get
            ' A tax computed from the Double rate must become a whole number before it is
            ' stored. For example, 18% of 999 is 179.82, and CInt gives 180. CInt rounds
            ' halves to even, so 2.5 becomes 2.
            Return Me._TaxAmount
        End Get
        Set
            Me.ReportPropertyChanging("TaxAmount")
            Me._TaxAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TaxAmount")
        End Set
    End Property
    Private _TaxAmount As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Property TotalAmount in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalAmount() As Nullable(Of Integer)
        Get
            ' TotalAmount is stored, not computed. Nothing here keeps it tied to SubTotal and
            ' TaxAmount, so updating either of them leaves this value as it was.
            Return Me._TotalAmount
        End Get
        Set
            Me.ReportPropertyChanging("TotalAmount")
            Me._TotalAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalAmount")
        End Set
    End Property
    Private _TotalAmount As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Customer in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_OrderInfo_Customer", "Customer")>  _
    Public Property Customer() As Customer
        Get
            ' Returns Nothing when no Customer is related.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer").Value
        End Get
        Set
            ' Assigning Nothing removes the relationship only and does not delete the Customer
            ' row.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer").Value = value
        End Set
    End Property
'''' <summary>
    '''' There are no comments for Customer in the schema.
    '''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CustomerReference() As EntityReference(Of Customer)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer")
        End Get
        Set
            ' Nothing is ignored, matching the collection setters. A non-null value goes
            ' through InitializeRelatedReference, which is the path deserializers use.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Customer)("SI_DBModel.FK_OrderInfo_Customer", "Customer", value)
            End If
        End Set
    End Property
End Class
