Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Registration entity keyed by Username. Every scalar carries DataMember and the class is
''' Serializable, so Password is part of the output whenever the entity is serialized.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="SI_DBModel", Name:="Registration"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class Registration
    Inherits EntityObject
    
    '<summary>
    '''' Create a new Registration object.
    '''' </summary>
    '''' <param name="username">Initial value of the Username property.</param>
    Public Shared Function CreateRegistration(ByVal username As String) As Registration
        Dim newRegistration As New Registration
        newRegistration.Username = username
        Return newRegistration
    End Function
'''' <summary>
    '''' There are no comments for Property Username in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Username() As String
        Get
            Return Me._Username
        End Get
        Set
            ' Changing the key of a Registration tracked as unchanged or modified is refused
            ' by EF. Only a detached or newly added entity can take a different Username.
            If (Me._Username <> value) Then
                Me.ReportPropertyChanging("Username")
                Me._Username = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("Username")
            End If
        End Set
    End Property
    Private _Username As String
'''' <summary>
    '''' There are no comments for Property Password in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Password() As String
        Get
            Return Me._Password
        End Get
        Set
            ' The value is stored exactly as assigned, and Nothing is allowed.
            Me.ReportPropertyChanging("Password")
            Me._Password = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Password")
        End Set
    End Property
    Private _Password As String
'''' <summary>
    '''' There are no comments for Property Name in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
'''' <summary>
    '''' There are no comments for Property ContactNo in the schema.
    '''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ContactNo() As String
        Get
            Return Me._ContactNo
        End Get
        Set
            Me.ReportPropertyChanging("ContactNo")
            Me._ContactNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContactNo")
        End Set
    End Property
    Private _ContactNo As String
End Class
