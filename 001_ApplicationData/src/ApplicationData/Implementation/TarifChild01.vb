' Maps one row of the TarifChild01 entity type as an Entity Framework EntityObject linked to at
' most one Tarif01, and exposes it to the LightSwitch runtime through its details IImplementation
' interface. The link exists twice: as the nullable TarifChild01_Tarif01 key scalar and as the
' Tarif01 navigation backed by the relationship manager. Scalar setters report to change tracking,
' which calls OnPropertyChanged and relays the name to the host. A change to the key scalar, or an
' interface write of Tarif01, also announces Tarif01 to the host. No relay reaches the host before
' Initialize has run.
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
   System.Data.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="TarifChild01")> _
  Public Class TarifChild01
    Inherits EntityObject
    Implements Global.LightSwitchApplication.TarifChild01.DetailsClass.IImplementation

    <DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets the five non-nullable scalars and leaves Tarif01 and its key unset, so the new child
    ''' has no parent until one is assigned.
    ''' </summary>
    Public Shared Function CreateTarifChild01(ByVal id As Integer, ByVal rowVersion As Byte(), ByVal erfassungscode As String, _
                                              ByVal tarifcode As String, ByVal leistung_D As String) As TarifChild01
      Dim newTarifChild01 As New TarifChild01()
      newTarifChild01.Id = id
      newTarifChild01.RowVersion = rowVersion
      newTarifChild01.Erfassungscode = erfassungscode
      newTarifChild01.Tarifcode = tarifcode
      newTarifChild01.Leistung_D = leistung_D
      Return newTarifChild01
    End Function

    <DataMember(), _
     EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)> _
    Public Property Id() As Integer
      Get
        Return _Id
      End Get
      Set(ByVal value As Integer)
        ' Equal key values are skipped: on a new instance, id 0 produces no report, while id 7
        ' produces one Changing/Changed pair.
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
        ' Reported on every assignment, even of the same array, and the same holds for the string
        ' setters that follow.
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
    Public Property Tarifcode() As String
      Get
        Return _Tarifcode
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Tarifcode")
        _Tarifcode = value
        Me.ReportPropertyChanged("Tarifcode")
      End Set
    End Property
    Private _Tarifcode As String

    <DataMember(), _
     EdmScalarProperty(IsNullable:=False)> _
    Public Property Leistung_D() As String
      Get
        Return _Leistung_D
      End Get
      Set(ByVal value As String)
        Me.ReportPropertyChanging("Leistung_D")
        _Leistung_D = value
        Me.ReportPropertyChanged("Leistung_D")
      End Set
    End Property
    Private _Leistung_D As String

    ''' <summary>
    ''' Nullable so that a child can exist without a Tarif01. The same name is used in the
    ''' relationship strings below.
    ''' </summary>
    <DataMember(), _
     EdmScalarProperty(IsNullable:=True)> _
    Public Property TarifChild01_Tarif01() As Global.System.Nullable(Of Integer)
      Get
        Return _TarifChild01_Tarif01
      End Get
      Set(ByVal value As Global.System.Nullable(Of Integer))
        Me.ReportPropertyChanging("TarifChild01_Tarif01")
        _TarifChild01_Tarif01 = value
        Me.ReportPropertyChanged("TarifChild01_Tarif01")
        ' Runs after the scalar's own Changed report and announces the navigation Tarif01 too, so
        ' observers of the parent refresh when only the key is set.
        Me.OnTarifChild01_Tarif01Changed()
      End Set
    End Property
    Private _TarifChild01_Tarif01 As Global.System.Nullable(Of Integer)

    <DataMember(), SoapIgnore(), XmlIgnore(), _
     EdmRelationshipNavigationProperty("LightSwitchApplication", "TarifChild01_Tarif01", "Tarif01")> _
    Public Property Tarif01() As Tarif01
      Get
        ' Looks up the EntityReference on each read by the qualified relationship name and the
        ' Tarif01 end. These strings must match the attribute above and the Tarif01 side.
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Tarif01)("LightSwitchApplication.TarifChild01_Tarif01", "Tarif01").Value
      End Get
      Set(ByVal value As Tarif01)
        DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Tarif01)("LightSwitchApplication.TarifChild01_Tarif01", "Tarif01").Value = value
      End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, for serialization and for code that works on the link,
    ''' and is hidden from property browsing.
    ''' </summary>
    <Browsable(False), DataMember()> _
    Public Property Tarif01Reference() As EntityReference(Of Tarif01)
      Get
        Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Tarif01)("LightSwitchApplication.TarifChild01_Tarif01", "Tarif01")
      End Get
      Set(ByVal value As EntityReference(Of Tarif01))
        ' A Nothing value is ignored, so this setter can attach a reference but not remove one.
        If (Not (value Is Nothing)) Then
          DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Tarif01)("LightSwitchApplication.TarifChild01_Tarif01", "Tarif01", value)
        End If
      End Set
    End Property

#Region "Explicit Interface Implementations"
    ''' <summary>
    ''' The interface members below forward to the public properties, so each write through the
    ''' interface gets the same change reports and host relay.
    ''' </summary>
    Private Property Id_Explicit() As Integer Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Id
      Get
        Return Me.Id
      End Get
      Set(ByVal value As Integer)
        Me.Id = value
      End Set
    End Property

    Private Property RowVersion_Explicit() As Byte() Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.RowVersion
      Get
        Return Me.RowVersion
      End Get
      Set(ByVal value As Byte())
        Me.RowVersion = value
      End Set
    End Property

    Private Property Erfassungscode_Explicit() As String Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Erfassungscode
      Get
        Return Me.Erfassungscode
      End Get
      Set(ByVal value As String)
        Me.Erfassungscode = value
      End Set
    End Property

    Private Property Tarifcode_Explicit() As String Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Tarifcode
      Get
        Return Me.Tarifcode
      End Get
      Set(ByVal value As String)
        Me.Tarifcode = value
      End Set
    End Property

    Private Property Leistung_D_Explicit() As String Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Leistung_D
      Get
        Return Me.Leistung_D
      End Get
      Set(ByVal value As String)
        Me.Leistung_D = value
      End Set
    End Property

    Private Property Tarif01_Explicit() As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.TarifChild01.DetailsClass.IImplementation.Tarif01
      Get
        Return Me.Tarif01
      End Get
      Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
        ' CType accepts only a Tarif01 or Nothing: any other IEntityImplementation throws
        ' InvalidCastException, and Nothing clears the parent link.
        Me.Tarif01 = CType(value, Tarif01)
        ' The relay follows the assignment, so the host hears of Tarif01 after the relationship
        ' already holds the new value.
        If (Me.__host IsNot Nothing) Then
          Me.__host.RaisePropertyChanged("Tarif01")
        End If
      End Set
    End Property
#End Region

    ''' <summary>
    ''' Does nothing until a host has been set through Initialize.
    ''' </summary>
    Private Sub OnTarifChild01_Tarif01Changed()
      If (Me.__host IsNot Nothing) Then
        Me.__host.RaisePropertyChanged("Tarif01")
      End If
    End Sub

#Region "Host Implementation"
    Private __host As IEntityImplementationHost
    Private ReadOnly Property Host() As IEntityImplementationHost Implements IEntityImplementation.Host
      Get
        Return Me.__host
      End Get
    End Property

    ''' <summary>
    ''' Stores the host for later relays, and a second call replaces the first host.
    ''' </summary>
    Private Sub Initialize(ByVal host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
      Me.__host = host
    End Sub

    ''' <summary>
    ''' Each ReportPropertyChanged above ends here. The base handling runs first, then the host gets
    ''' the same property name.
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
