Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Category entity keyed by CategoryID. Product.Category and Stock.Category are plain strings
''' with no relationship declared to this class. Renaming or removing a category therefore
''' changes nothing on those entities through this code.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="InventoryCategory"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class InventoryCategory
    Inherits EntityObject
    
    '<summary>
    '''' Create a new InventoryCategory object.
    '''' </summary>
    '''' <param name="categoryID">Initial value of the CategoryID property.</param>
    Public Shared Function CreateInventoryCategory(ByVal categoryID As String) As InventoryCategory
        Dim newCategory As New InventoryCategory
        newCategory.CategoryID = categoryID
        Return newCategory
    End Function
'''' <summary>
    '''' There are no comments for Property CategoryID in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CategoryID() As String
        Get
            Return Me._CategoryID
        End Get
        Set
            ' As on the other entities, an unchanged key reports nothing. Nothing or "" on an
            ' unset key compares equal under VB string rules and is skipped.
            If (Me._CategoryID <> value) Then
                Me.ReportPropertyChanging("CategoryID")
                Me._CategoryID = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("CategoryID")
            End If
        End Set
    End Property
    Private _CategoryID As String
'''' <summary>
    '''' There are no comments for Property CategoryName in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CategoryName() As String
        Get
            Return Me._CategoryName
        End Get
        Set
            Me.ReportPropertyChanging("CategoryName")
            Me._CategoryName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CategoryName")
        End Set
    End Property
    Private _CategoryName As String

End Class
