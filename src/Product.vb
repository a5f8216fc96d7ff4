Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Product entity keyed by ProductCode. Category is a free string rather than a relationship to
''' InventoryCategory. Weight is a String, so no unit or numeric check happens here. For Price,
''' Nothing means no price and is distinct from 0.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Product"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Product
    Inherits EntityObject
    
    '<summary>
    '''' Create a new Product object.
    '''' </summary>
    '''' <param name="productCode">Initial value of the ProductCode property.</param>
    Public Shared Function CreateProduct(ByVal productCode As String) As Product
        Dim newProduct As New Product
        newProduct.ProductCode = productCode
        Return newProduct
    End Function
'''' <summary>
    '''' There are no comments for Property ProductCode in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProductCode() As String
        Get
            Return Me._ProductCode
        End Get
        Set
            ' An unchanged code reports nothing, which avoids EF's refusal to modify a tracked
            ' key. Nothing or "" on a fresh object is treated as equal to the unset key and
            ' skipped.
            If (Me._ProductCode <> value) Then
                Me.ReportPropertyChanging("ProductCode")
                Me._ProductCode = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("ProductCode")
            End If
        End Set
    End Property
    Private _ProductCode As String
'''' <summary>
    '''' There are no comments for Property ProductName in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProductName() As String
        Get
            Return Me._ProductName
        End Get
        Set
            Me.ReportPropertyChanging("ProductName")
            Me._ProductName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProductName")
        End Set
    End Property
    Private _ProductName As String
'''' <summary>
    '''' There are no comments for Property Category in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Category() As String
        Get
            Return Me._Category
        End Get
        Set
            Me.ReportPropertyChanging("Category")
            Me._Category = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Category")
        End Set
    End Property
    Private _Category As String
'''' <summary>
    '''' There are no comments for Property Weight in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Weight() As String
        Get
            Return Me._Weight
        End Get
        Set
            Me.ReportPropertyChanging("Weight")
            Me._Weight = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Weight")
        End Set
    End Property
    Private _Weight As String
'''' <summary>
    '''' There are no comments for Property Price in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Price() As Nullable(Of Double)
        Get
            Return Me._Price
        End Get
        Set
            Me.ReportPropertyChanging("Price")
            Me._Price = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Price")
        End Set
    End Property
    Private _Price As Nullable(Of Double)
'''' <summary>
    '''' There are no comments for Stocks in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_Stock_Product", "Stock")>  _
    Public Property Stocks() As EntityCollection(Of Stock)
        Get
            ' Stock rows are linked through FK_Stock_Product. This string must match the one
            ' used by Stock.Product.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Stock)("SI_DBModel.FK_Stock_Product", "Stock")
        End Get
        Set
            ' Nothing is ignored, so the stock list cannot be cleared by assigning Nothing;
            ' entries are removed from the returned collection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Stock)("SI_DBModel.FK_Stock_Product", "Stock", value)
            End If
        End Set
    End Property

End Class
