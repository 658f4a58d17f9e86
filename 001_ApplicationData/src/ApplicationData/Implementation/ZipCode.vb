' Holds one ZipCode row as an Entity Framework EntityObject. It has four scalar columns, with Id
' as the entity key plus RowVersion, Plz and Ort, and five related collections that the
' RelationshipManager resolves from the relationship names in their attributes. Each scalar setter
' wraps the field write between ReportPropertyChanging and ReportPropertyChanged, so the change
' tracker and any listeners see the edit. The private interface members forward to those same
' public properties. A host handed to Initialize also receives each property name that reaches
' OnPropertyChanged; before Initialize runs, nothing is relayed.
Option Strict On
Option Explicit On

Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports ApplicationData.Implementation

Namespace ApplicationData.Implementation

#Region "ZipCode"

  <Global.System.Serializable()> _
  <System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
  <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
  <System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="ZipCode")> _
  <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
  Public Class ZipCode
    Inherits System.Data.Objects.DataClasses.EntityObject
    Implements LightSwitchApplication.ZipCode.DetailsClass.IImplementation

    ''' <summary>
    ''' Backing fields for the scalar columns; assign them through the properties rather than
    ''' directly, or ReportPropertyChanging and ReportPropertyChanged are skipped and the change
    ''' goes unseen.
    ''' </summary>
    Private _Id As Integer
    Private _RowVersion As Byte()
    Private _Plz As String
    Private _Ort As String
    ''' <summary>
    ''' Set only by IInitialize; while it is Nothing, OnPropertyChanged skips the relay to the host.
    ''' </summary>
    Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost

    ''' <summary>
    ''' Builds an instance with every non-nullable scalar set, assigning through the property
    ''' setters. A new instance holds _Id = 0, so CreateZipCode(0, ...) raises no Id notifications
    ''' while CreateZipCode(5, ...) raises one changing/changed pair; the other three setters report
    ''' even when the value is unchanged. No host is attached yet, so nothing is relayed to one.
    ''' </summary>
    Public Shared Function CreateZipCode(ByVal id As Integer, ByVal rowVersion As Byte(), ByVal plz As String, ByVal ort As String) As ZipCode
      Dim _zipCode As New ZipCode()
      _zipCode.Id = id
      _zipCode.RowVersion = rowVersion
      _zipCode.Plz = plz
      _zipCode.Ort = ort
      Return _zipCode
    End Function

    <DataMember(), System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property Id() As Integer
      Get
        Return Me._Id
      End Get
      Set(ByVal value As Integer)
        ' Notifications fire only when the key really changes: assigning 7 when Id already holds 7
        ' leaves the entity untouched.
        If Me._Id <> value Then
          Me.ReportPropertyChanging("Id")
          Me._Id = value
          Me.ReportPropertyChanged("Id")
        End If
      End Set
    End Property

    <DataMember(), System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    Public Property RowVersion() As Byte()
      Get
        ' Read through StructuralObject.GetValidValue instead of returning the field directly; the
        ' setter below, unlike Id, reports a change even when the same array is assigned.
        Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
      End Get
      Set(ByVal value As Byte())
        ' Changing is reported before the write and Changed after it, so the change tracker sees
        ' the value as it was before the assignment.
        Me.ReportPropertyChanging("RowVersion")
        Me._RowVersion = value
        Me.ReportPropertyChanged("RowVersion")
      End Set
    End Property

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()> _
    Public Property Plz() As String
      Get
        Return Me._Plz
      End Get
      Set(ByVal value As String)
        ' No equality check here: assigning the same string still raises both notifications and
        ' reaches the host.
        Me.ReportPropertyChanging("Plz")
        Me._Plz = value
        Me.ReportPropertyChanged("Plz")
      End Set
    End Property

    <System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()> _
    Public Property Ort() As String
      Get
        Return Me._Ort
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Ort")
        Me._Ort = value
        Me.ReportPropertyChanged("Ort")
      End Set
    End Property

    <XmlIgnore(), SoapIgnore(), DataMember(), System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode", "Patient")> _
    Public Property PlzOrt() As EntityCollection(Of Patient)
      Get
        ' The association is looked up by its full name, namespace plus relationship, and by the
        ' target role, so these strings must match the EdmRelationshipNavigationProperty attribute
        ' above.
        Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode", "Patient")
      End Get
      Set(ByVal value As EntityCollection(Of Patient))
        ' A Nothing value is ignored, so the collection cannot be cleared through this setter;
        ' only a non-null collection is attached through InitializeRelatedCollection.
        If (Not (value) Is Nothing) Then
          DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode", "Patient", value)
        End If
      End Set
    End Property

    <XmlIgnore(), SoapIgnore(), DataMember(), System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode1", "Patient")> _
    Public Property e_PlzOrt() As EntityCollection(Of Patient)
      Get
        ' Same Patient role as PlzOrt but on the separate Patient_ZipCode1 association, so its
        ' members are tracked apart from those of PlzOrt and Ag_PlzOrt.
        Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode1", "Patient")
      End Get
      Set(ByVal value As EntityCollection(Of Patient))
        If (Not (value) Is Nothing) Then
          DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode1", "Patient", value)
        End If
      End Set
    End Property

    <XmlIgnore(), SoapIgnore(), DataMember(), System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_ZipCode2", "Patient")> _
    Public Property Ag_PlzOrt() As EntityCollection(Of Patient)
      Get
        Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode2", "Patient")
      End Get
      Set(ByVal value As EntityCollection(Of Patient))
        If (Not (value) Is Nothing) Then
          DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_ZipCode2", "Patient", value)
        End If
      End Set
    End Property

    <XmlIgnore(), SoapIgnore(), DataMember(), System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Garant_ZipCode", "Garant")> _
    Public Property ZipCodeGarant() As EntityCollection(Of Garant)
      Get
        ' Same pattern for Garant rows on the Garant_ZipCode association; the role name here is
        ' Garant, not Patient.
        Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Garant)("LightSwitchApplication.Garant_ZipCode", "Garant")
      End Get
      Set(ByVal value As EntityCollection(Of Garant))
        If (Not (value) Is Nothing) Then
          DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Garant)("LightSwitchApplication.Garant_ZipCode", "Garant", value)
        End If
      End Set
    End Property

    <XmlIgnore(), SoapIgnore(), DataMember(), System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Mitarbeiter_ZipCode", "Mitarbeiter")> _
    Public Property MitarbeiterZipCode() As EntityCollection(Of Mitarbeiter)
      Get
        Return DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_ZipCode", "Mitarbeiter")
      End Get
      Set(ByVal value As EntityCollection(Of Mitarbeiter))
        If (Not (value) Is Nothing) Then
          DirectCast(Me, System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_ZipCode", "Mitarbeiter", value)
        End If
      End Set
    End Property

#Region "Implementation of LightSwitchApplication.ZipCode.DetailsClass.IImplementation"

    ''' <summary>
    ''' Being Private, these members are reachable only through the interface. Their set path is the
    ''' public setter, so the equality check in Id and the notifications of every setter apply here
    ''' as well.
    ''' </summary>
    Private Property IId As Integer Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Id
      Get
        Return Me.Id
      End Get
      Set(ByVal value As Integer)
        Me.Id = value
      End Set
    End Property

    Private Property IRowVersion As Byte() Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.RowVersion
      Get
        Return Me.RowVersion
      End Get
      Set(ByVal value As Byte())
        Me.RowVersion = value
      End Set
    End Property

    Private Property IPlz As String Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Plz
      Get
        Return Me.Plz
      End Get
      Set(ByVal value As String)
        Me.Plz = value
      End Set
    End Property

    Private Property IOrt As String Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Ort
      Get
        Return Me.Ort
      End Get
      Set(ByVal value As String)
        Me.Ort = value
      End Set
    End Property

    ''' <summary>
    ''' Exposed to the interface as a plain IEnumerable with no setter, so callers using the
    ''' interface can enumerate the related Patient rows but cannot replace the collection.
    ''' </summary>
    Private ReadOnly Property IPlzOrt As System.Collections.IEnumerable Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.PlzOrt
      Get
        Return Me.PlzOrt
      End Get
    End Property

    Private ReadOnly Property Ie_PlzOrt As System.Collections.IEnumerable Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.e_PlzOrt
      Get
        Return Me.e_PlzOrt
      End Get
    End Property

    Private ReadOnly Property IAg_PlzOrt As System.Collections.IEnumerable Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.Ag_PlzOrt
      Get
        Return Me.Ag_PlzOrt
      End Get
    End Property

    Private ReadOnly Property IZipCodeGarant As System.Collections.IEnumerable Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.ZipCodeGarant
      Get
        Return Me.ZipCodeGarant
      End Get
    End Property

    Private ReadOnly Property IMitarbeiterZipCode As System.Collections.IEnumerable Implements Global.LightSwitchApplication.ZipCode.DetailsClass.IImplementation.MitarbeiterZipCode
      Get
        Return Me.MitarbeiterZipCode
      End Get
    End Property

    Private ReadOnly Property IHost As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
      Get
        Return Me.__host
      End Get
    End Property

    ''' <summary>
    ''' Stores the host that OnPropertyChanged relays to; a later call replaces it, and passing
    ''' Nothing turns the relay off.
    ''' </summary>
    Private Sub IInitialize(ByVal host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
      Me.__host = host
    End Sub

#End Region

    ''' <summary>
    ''' Base handling runs first, then the same property name is raised on the host when one is
    ''' attached. For example, setting Ort raises a change for "Ort" on both the entity and the
    ''' host.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
      MyBase.OnPropertyChanged(propertyName)
      If Me.__host IsNot Nothing Then
        Me.__host.RaisePropertyChanged(propertyName)
      End If
    End Sub

  End Class

#End Region

End Namespace
