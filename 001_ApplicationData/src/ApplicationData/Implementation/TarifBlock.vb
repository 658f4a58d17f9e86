' Maps one row of the LightSwitchApplication TarifBlock entity type as an Entity Framework
' EntityObject and exposes it to the LightSwitch runtime through the details IImplementation
' interface. Each scalar setter reports changing and changed to the framework's change tracking.
' The changed report ends in OnPropertyChanged, which also relays the property name to the host
' once Initialize has stored one. The related TarifBlockDetail rows are not held in a field but
' reached through the relationship manager, so they live with the entity's relationship state. The
' explicit interface members only forward to the public properties.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation

  ''' <summary>
  ''' The EdmEntityType name and namespace tie this class to the conceptual model, and the
  ''' relationship name strings below reuse the same LightSwitchApplication namespace.
  ''' </summary>
  <Serializable()> _
  <DataContract(IsReference:=True)> _
  <DebuggerNonUserCode()> _
  <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
   System.Data.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="TarifBlock")> _
  Public Class TarifBlock
    Inherits EntityObject
    Implements Global.LightSwitchApplication.TarifBlock.DetailsClass.IImplementation

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills every non-nullable scalar in one call and leaves the detail collection empty. The Id
    ''' setter skips equal values, so CreateTarifBlock(0, ...) on a fresh object leaves _Id at its
    ''' default 0 with no change report. The other four setters always report.
    ''' </summary>
    Public Shared Function CreateTarifBlock(ByVal id As Integer, ByVal rowVersion As Byte(), ByVal erfassungscode As String, _
                                            ByVal bezeichnung As String, ByVal nr_mde_lbl As Integer) As TarifBlock
      Dim newTarifBlock As New TarifBlock()
      newTarifBlock.Id = id
      newTarifBlock.RowVersion = rowVersion
      newTarifBlock.Erfassungscode = erfassungscode
      newTarifBlock.Bezeichnung = bezeichnung
      newTarifBlock.Nr_mde_lbl = nr_mde_lbl
      Return newTarifBlock
    End Function

    <DataMember(), _
     EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property Id() As Integer
      Get
        Return _Id
      End Get
      Set(ByVal value As Integer)
        ' Only Id guards against an unchanged value, so assigning the same key again raises no
        ' changing/changed pair, while the other setters report even when the value is equal.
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
        Me.ReportPropertyChanging("RowVersion")
        _RowVersion = value
        Me.ReportPropertyChanged("RowVersion")
      End Set
    End Property
    Private _RowVersion As Byte()

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Erfassungscode() As String
      Get
        Return _Erfassungscode
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Erfassungscode")
        _Erfassungscode = value
        Me.ReportPropertyChanged("Erfassungscode")
      End Set
    End Property
    Private _Erfassungscode As String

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
    Public Property Nr_mde_lbl() As Integer
      Get
        Return _Nr_mde_lbl
      End Get
      Set(ByVal value As Integer)
        Me.ReportPropertyChanging("Nr_mde_lbl")
        _Nr_mde_lbl = value
        Me.ReportPropertyChanged("Nr_mde_lbl")
      End Set
    End Property
    Private _Nr_mde_lbl As Integer

    <DataMember(), SoapIgnore(), XmlIgnore(), _
     EdmRelationshipNavigationProperty("LightSwitchApplication", "TarifBlockDetail_TarifBlock", "TarifBlockDetail")> _
    Public Property TarifBlockDetailCollection() As EntityCollection(Of TarifBlockDetail)
      Get
        ' Resolves the collection from the relationship manager on each read, using the qualified
        ' name LightSwitchApplication.TarifBlockDetail_TarifBlock and the TarifBlockDetail end.
        ' Both strings must stay equal to the attribute above and to the TarifBlockDetail side of
        ' the link.
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TarifBlockDetail)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlockDetail")
      End Get
      Set(ByVal value As EntityCollection(Of TarifBlockDetail))
        ' A Nothing assignment is ignored, so this setter can attach an existing collection but
        ' never clear it.
        If Not (value Is Nothing) Then
          DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TarifBlockDetail)("LightSwitchApplication.TarifBlockDetail_TarifBlock", "TarifBlockDetail", value)
        End If
      End Set
    End Property

#Region "Explicit Interface Implementations"
    ''' <summary>
    ''' Forwards to the public property, so writes through the interface still get the equality
    ''' check, the change reports and the host relay.
    ''' </summary>
    Private Property Id_Explicit() As Integer Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Id
      Get
        Return Me.Id
      End Get
      Set(ByVal value As Integer)
        Me.Id = value
      End Set
    End Property

    Private Property RowVersion_Explicit() As Byte() Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.RowVersion
      Get
        Return Me.RowVersion
      End Get
      Set(ByVal value As Byte())
        Me.RowVersion = value
      End Set
    End Property

    Private Property Erfassungscode_Explicit() As String Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Erfassungscode
      Get
        Return Me.Erfassungscode
      End Get
      Set(ByVal value As String)
        Me.Erfassungscode = value
      End Set
    End Property

    Private Property Bezeichnung_Explicit() As String Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Bezeichnung
      Get
        Return Me.Bezeichnung
      End Get
      Set(ByVal value As String)
        Me.Bezeichnung = value
      End Set
    End Property

    Private Property Nr_mde_lbl_Explicit() As Integer Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Nr_mde_lbl
      Get
        Return Me.Nr_mde_lbl
      End Get
      Set(ByVal value As Integer)
        Me.Nr_mde_lbl = value
      End Set
    End Property

    ''' <summary>
    ''' Exposed to the interface as a plain IEnumerable, with no setter on this side.
    ''' </summary>
    Private ReadOnly Property TarifBlockDetailCollection_Explicit() As System.Collections.IEnumerable Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.TarifBlockDetailCollection
      Get
        Return Me.TarifBlockDetailCollection
      End Get
    End Property
#End Region

#Region "Host Implementation"
    ''' <summary>
    ''' Stays Nothing until the runtime calls Initialize, and until then property changes reach only
    ''' the Entity Framework side.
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
    ''' Called by each ReportPropertyChanged above. The base call comes first, then the same name is
    ''' relayed to the host if one is set.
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
