Imports System
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Stock entity keyed by StockID. ProductName, Category and Weight repeat columns that Product
''' also has. Nothing in this class refreshes them when the related Product changes.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Stock"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Stock
    Inherits EntityObject
    
    '<summary>
    '''' Create a new Stock object.
    '''' </summary>
    '''' <param name="stockID">Initial value of the StockID property.</param>
    Public Shared Function CreateStock(ByVal stockID As String) As Stock
        Dim newStock As New Stock
        newStock.StockID = stockID
        Return newStock
    End Function
'''' <summary>
    '''' There are no comments for Property StockID in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StockID() As String
        Get
            Return Me._StockID
        End Get
        Set
            ' An unchanged StockID reports nothing. Nothing or "" on a fresh object compares
            ' equal to the unset key, so the non-null check below is not reached.
            If (Me._StockID <> value) Then
                Me.ReportPropertyChanging("StockID")
                Me._StockID = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("StockID")
            End If
        End Set
    End Property
    Private _StockID As String
'''' <summary>
    '''' There are no comments for Property ProductCode in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProductCode() As String
        Get
            Return Me._ProductCode
        End Get
        Set
            Me.ReportPropertyChanging("ProductCode")
            Me._ProductCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProductCode")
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
    '''' There are no comments for Property Stockdate in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Stockdate() As String
        Get
            ' Stockdate is a String, so no date parsing happens here and sorting by it is
            ' textual.
            Return Me._Stockdate
        End Get
        Set
            Me.ReportPropertyChanging("Stockdate")
            Me._Stockdate = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Stockdate")
        End Set
    End Property
    Private _Stockdate As String
'''' <summary>
    '''' There are no comments for Property Cartons in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Cartons() As Nullable(Of Integer)
        Get
            ' Nothing is kept distinct from 0. Summing these with LINQ to Objects skips
            ' Nothing values, so a missing count adds nothing to a total.
            Return Me._Cartons
        End Get
        Set
            Me.ReportPropertyChanging("Cartons")
            Me._Cartons = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Cartons")
        End Set
    End Property
    Private _Cartons As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Property Packets in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Packets() As Nullable(Of Integer)
        Get
            Return Me._Packets
        End Get
        Set
            Me.ReportPropertyChanging("Packets")
            Me._Packets = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Packets")
        End Set
    End Property
    Private _Packets As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Property TotalPackets in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TotalPackets() As Nullable(Of Integer)
        Get
            ' TotalPackets is stored rather than derived. Nothing in this class ties it to
            ' Cartons or Packets, so updating either of those leaves it unchanged.
            Return Me._TotalPackets
        End Get
        Set
            Me.ReportPropertyChanging("TotalPackets")
            Me._TotalPackets = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalPackets")
        End Set
    End Property
    Private _TotalPackets As Nullable(Of Integer)
'''' <summary>
    '''' There are no comments for Product in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_Stock_Product", "Product")>  _
    Public Property Product() As Product
        Get
            ' Returns Nothing when no Product is related. Assigning Nothing in the setter
            ' removes only the link, not the Product row.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Product)("SI_DBModel.FK_Stock_Product", "Product").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Product)("SI_DBModel.FK_Stock_Product", "Product").Value = value
        End Set
    End Property
'''' <summary>
    '''' There are no comments for Product in the schema.
    '''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProductReference() As EntityReference(Of Product)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Product)("SI_DBModel.FK_Stock_Product", "Product")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is handed to
            ' InitializeRelatedReference, which is the path deserializers use.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Product)("SI_DBModel.FK_Stock_Product", "Product", value)
            End If
        End Set
    End Property

End Class
