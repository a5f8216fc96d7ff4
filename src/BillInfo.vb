Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Bill entity keyed by BillNo, related to its Customer through FK_BillInfo_Customer.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="BillInfo"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class BillInfo
    Inherits EntityObject
    
    '<summary>
    '''' Create a new BillInfo object.
    '''' </summary>
    '''' <param name="billNo">Initial value of the BillNo property.</param>
    Public Shared Function CreateBillInfo(ByVal billNo As String) As BillInfo
        Dim newBillInfo As New BillInfo
        newBillInfo.BillNo = billNo
        Return newBillInfo
    End Function
'''' <summary>
    '''' There are no comments for Property BillNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property BillNo() As String
        Get
            Return Me._BillNo
        End Get
        Set
            If (Me._BillNo <> value) Then
                Me.ReportPropertyChanging("BillNo")
                Me._BillNo = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("BillNo")
            End If
        End Set
    End Property
    Private _BillNo As String
'''' <summary>
    '''' There are no comments for Customer in the schema.
    '''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("SI_DBModel", "FK_BillInfo_Customer", "Customer")>  _
    Public Property Customer() As Customer
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Customer)("SI_DBModel.FK_BillInfo_Customer", "Customer").Value = value
        End Set
    End Property
End Class
