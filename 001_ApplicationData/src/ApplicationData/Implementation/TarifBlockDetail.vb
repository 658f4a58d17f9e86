' Maps one row of the TarifBlockDetail entity type as an Entity Framework EntityObject and exposes
' it to the LightSwitch runtime through its details IImplementation interface. Each detail belongs
' to at most one TarifBlock. The nullable TarifBlockDetail_TarifBlock scalar holds the key value,
' while TarifBlock and TarifBlockReference reach the same link through the relationship manager.
' Scalar changes flow through ReportPropertyChanged into OnPropertyChanged and on to the host. A
' change of the key scalar, or an interface write of the TarifBlock navigation, also raises a host
' notification named TarifBlock. The host is stored through Initialize.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation

  <Serializable()> _
  <DataContract(IsReference:=True)> _
  <DebuggerNonUserCode()> _
  <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
   System.Data.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="TarifBlockDetail")> _
  Public Class TarifBlockDetail
    Inherits EntityObject
    Implements Global.LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets all seven non-nullable scalars and leaves the parent link unset, so a detail built here
    ''' has TarifBlockDetail_TarifBlock equal to Nothing and no TarifBlock until one is assigned.
    ''' Passing id 0 on a fresh object raises no Id report, since _Id already holds 0.
    ''' </summary>
    Public Shared Function CreateTarifBlockDetail(ByVal id As Integer, ByVal rowVersion As Byte(), ByVal erfassungsCode As String, _
                                                  ByVal allcode As String, ByVal anzahl As Decimal, ByVal bezeichnung As String, _
                                                  ByVal typ As String) As TarifBlockDetail
      Dim newTarifBlockDetail As New TarifBlockDetail()
      newTarifBlockDetail.Id = id
      newTarifBlockDetail.RowVersion = rowVersion
      newTarifBlockDetail.ErfassungsCode = erfassungsCode
      newTarifBlockDetail.Allcode = allcode
      newTarifBlockDetail.Anzahl = anzahl
      newTarifBlockDetail.Bezeichnung = bezeichnung
      newTarifBlockDetail.Typ = typ
      Return newTarifBlockDetail
    End Function

    <DataMember(), _
     EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property Id() As Integer
      Get
        Return _Id
      End Get
      Set(ByVal value As Integer)
        ' The key setter reports only on a real change: 5 to 5 is silent, while 5 to 6 raises
        ' Changing then Changed for Id.
        If (_Id <> value) Then
          Me.ReportPropertyChanging("Id")
          _Id = value
          Me.ReportPropertyChanged("Id")
        End If
      End Set
    End Property
    Private _Id As Integer

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property RowVersion() As Byte()
      Get
        Return StructuralObject.GetValidValue(_RowVersion)
      End Get
      Set(ByVal value As Byte())
        ' Unlike Id, this setter and the following ones report even when the new value equals the
        ' old one.
        Me.ReportPropertyChanging("RowVersion")
        _RowVersion = value
        Me.ReportPropertyChanged("RowVersion")
      End Set
    End Property
    Private _RowVersion As Byte()

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property ErfassungsCode() As String
      Get
        Return _ErfassungsCode
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("ErfassungsCode")
        _ErfassungsCode = value
        Me.ReportPropertyChanged("ErfassungsCode")
      End Set
    End Property
    Private _ErfassungsCode As String

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Allcode() As String
      Get
        Return _Allcode
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Allcode")
        _Allcode = value
        Me.ReportPropertyChanged("Allcode")
      End Set
    End Property
    Private _Allcode As String

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Anzahl() As Decimal
      Get
        Return _Anzahl
      End Get
      Set(ByVal value As Decimal)
        ' Any Decimal is stored as given, with no range or sign enforced here.
        Me.ReportPropertyChanging("Anzahl")
        _Anzahl = value
        Me.ReportPropertyChanged("Anzahl")
      End Set
    End Property
    Private _Anzahl As Decimal

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Bezeichnung() As String
      Get
        Return _Bezeichnung
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Bezeichnung")
        _Bezeichnung = value
        Me.ReportPropertyChanged("Bezeichnung")
      End Set
    End Property
    Private _Bezeichnung As String

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Typ() As String
      Get
        Return _Typ
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Typ")
        _Typ = value
        Me.ReportPropertyChanged("Typ")
      End Set
    End Property
    Private _Typ As String

    ''' <summary>
    ''' Nullable because a detail need not have a parent; Nothing means no TarifBlock key is
    ''' recorded.
    ''' </summary>
    <DataMember(), _
     EdmScalarProperty(IsNullable:=True)> _
    Public Property TarifBlockDetail_TarifBlock() As Global.System.Nullable(Of Integer)
      Get
        Return _TarifBlockDetail_TarifBlock
      End Get
      Set(ByVal value As Global.System.Nullable(Of Integer))
        Me.ReportPropertyChanging("TarifBlockDetail_TarifBlock")
        _TarifBlockDetail_TarifBlock = value
        Me.ReportPropertyChanged("TarifBlockDetail_TarifBlock")
        ' After the scalar's own notifications, this raises a second host notification under the
        ' navigation name TarifBlock. A key change therefore also reaches observers of the related
        ' entity; without it, only TarifBlockDetail_TarifBlock would be announced.
        Me.OnTarifBlockDetail_TarifBlockChanged()
      End Set
    End Property
    Private _TarifBlockDetail_TarifBlock As Global.System.Nullable(Of Integer)

    <DataMember(), SoapIgnore(), XmlIgnore(), _
     EdmRelationshipNavigationProperty("LightSwitchApplication", "TarifBlockDetail_TarifBlock", "TarifBlock")> _
    Public Property TarifBlock() As TarifBlock
      Get
        ' Reads the parent from the same EntityReference that TarifBlockReference returns. When no
        ' parent is related, Value is Nothing.
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TarifBlock)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlock").Value
      End Get
      Set(ByVal value As TarifBlock)
        ' Assigning Value changes the relationship through the relationship manager. This setter
        ' itself calls no host notification; the interface setter below adds one.
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TarifBlock)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlock").Value = value
      End Set
    End Property

    ''' <summary>
    ''' Hidden from property browsing. It gives serialization and callers the EntityReference object
    ''' that carries the parent link.
    ''' </summary>
    <Browsable(False), DataMember()> _
    Public Property TarifBlockReference() As EntityReference(Of TarifBlock)
      Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TarifBlock)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlock")
      End Get
      Set(ByVal value As EntityReference(Of TarifBlock))
        ' Nothing is ignored, so this setter can attach a reference but never detach one.
        If (Not (value Is Nothing)) Then
          DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TarifBlock)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlock", value)
        End If
      End Set
    End Property

#Region "Explicit Interface Implementations"
    ''' <summary>
    ''' Forwards to the public Id, keeping the equality check and the change reports on interface
    ''' writes.
    ''' </summary>
    Private Property Id_Explicit() As Integer Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Id
      Get
        Return Me.Id
      End Get
      Set(ByVal value As Integer)
        Me.Id = value
      End Set
    End Property

    Private Property RowVersion_Explicit() As Byte() Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.RowVersion
      Get
        Return Me.RowVersion
      End Get
      Set(ByVal value As Byte())
        Me.RowVersion = value
      End Set
    End Property

    Private Property ErfassungsCode_Explicit() As String Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.ErfassungsCode
      Get
        Return Me.ErfassungsCode
      End Get
      Set(ByVal value As String)
        Me.ErfassungsCode = value
      End Set
    End Property

    Private Property Allcode_Explicit() As String Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Allcode
      Get
        Return Me.Allcode
      End Get
      Set(ByVal value As String)
        Me.Allcode = value
      End Set
    End Property

    Private Property Anzahl_Explicit() As Decimal Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Anzahl
      Get
        Return Me.Anzahl
      End Get
      Set(ByVal value As Decimal)
        Me.Anzahl = value
      End Set
    End Property

    Private Property Bezeichnung_Explicit() As String Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Bezeichnung
      Get
        Return Me.Bezeichnung
      End Get
      Set(ByVal value As String)
        Me.Bezeichnung = value
      End Set
    End Property

    Private Property Typ_Explicit() As String Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.Typ
      Get
        Return Me.Typ
      End Get
      Set(ByVal value As String)
        Me.Typ = value
      End Set
    End Property

    ''' <summary>
    ''' The interface deals in IEntityImplementation, so the getter hands out the related TarifBlock
    ''' as that type.
    ''' </summary>
    Private Property TarifBlock_Explicit() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.TarifBlockDetail.DetailsClass.IImplementation.TarifBlock
      Get
        Return Me.TarifBlock
      End Get
      Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
        ' CType requires the value to be a TarifBlock: another IEntityImplementation type throws
        ' InvalidCastException, while Nothing passes through and clears the parent.
        Me.TarifBlock = CType(value, TarifBlock)
        ' The navigation setter does not notify the host by itself, so the relay is raised here
        ' after the reference has been updated.
        If (Me.__host IsNot Nothing) Then
          Me.__host.RaisePropertyChanged("TarifBlock")
        End If
      End Set
    End Property
#End Region

    ''' <summary>
    ''' Shared with the key setter above, and does nothing until Initialize has set a host.
    ''' </summary>
    Private Sub OnTarifBlockDetail_TarifBlockChanged()
      If (Me.__host IsNot Nothing) Then
        Me.__host.RaisePropertyChanged("TarifBlock")
      End If
    End Sub

#Region "Host Implementation"
    ''' <summary>
    ''' Set only by Initialize. OnPropertyChanged and both TarifBlock relays test it for Nothing
    ''' before use.
    ''' </summary>
    Private __host As IEntityImplementationHost
    Private ReadOnly Property Host() As IEntityImplementationHost Implements IEntityImplementation.Host
      Get
        Return Me.__host
      End Get
    End Property

    Private Sub Initialize(ByVal host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
      Me.__host = host
    End Sub

    ''' <summary>
    ''' Called through ReportPropertyChanged, and relays every scalar name to the host after the
    ''' Entity Framework base handling.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
      MyBase.OnPropertyChanged(propertyName)

      If (Me.__host IsNot Nothing) Then
        Me.__host.RaisePropertyChanged(propertyName)
      End If
    End Sub
#End Region

  End Class

End Namespace
