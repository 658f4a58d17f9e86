' Maps a FreifelderFelder row to an Entity Framework entity that belongs to at most one
' FreifelderGruppe. The link is held twice: as the nullable foreign key
' FreifelderGruppe_FreifelderFelder and as the navigation reference FreifelderGruppeCollection,
' both bound to the association of that name. Changing the key also raises a host notification for
' the navigation property, and writing the navigation through the interface raises it explicitly,
' so the host sees a group change by either route. Scalar changes reach the host through the
' OnPropertyChanged override once Initialize has stored it.
Imports LightSwitchApplication
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation
<Serializable>
<EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="FreifelderFelder")>
<DebuggerNonUserCode>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<DataContract(IsReference:=True)>
Public Class FreifelderFelder
    Inherits EntityObject
    Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation

    Private _Id As Integer
    Private _RowVersion As Byte()
    Private _Bezeichnung As String
    ''' <summary>
    ''' Foreign key to the group; Nothing means the field belongs to no group, which is also the
    ''' state CreateFreifelderFelder leaves it in.
    ''' </summary>
    Private _FreifelderGruppe_FreifelderFelder As Nullable(Of Integer)
    Private __host As IEntityImplementationHost

    <DebuggerNonUserCode>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes only the non-nullable scalars, so a new entity starts with no group; assign the key or
    ''' FreifelderGruppeCollection afterwards to link one.
    ''' </summary>
    Public Shared Function CreateFreifelderFelder(id As Integer, rowVersion As Byte(), bezeichnung As String) As FreifelderFelder
        Dim entity As FreifelderFelder = New FreifelderFelder()
        entity.Id = id
        entity.RowVersion = rowVersion
        entity.Bezeichnung = bezeichnung
        Return entity
    End Function

    <DataMember>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property Id As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            If Not _Id = value Then
                ReportPropertyChanging("Id")
                _Id = value
                ReportPropertyChanged("Id")
            End If
        End Set
    End Property

    <DataMember>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property RowVersion As Byte()
        Get
            Return StructuralObject.GetValidValue(_RowVersion)
        End Get
        Set(value As Byte())
            ReportPropertyChanging("RowVersion")
            _RowVersion = value
            ReportPropertyChanged("RowVersion")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property Bezeichnung As String
        Get
            Return _Bezeichnung
        End Get
        Set(value As String)
            ReportPropertyChanging("Bezeichnung")
            _Bezeichnung = value
            ReportPropertyChanged("Bezeichnung")
        End Set
    End Property

    <DataMember>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property FreifelderGruppe_FreifelderFelder As Nullable(Of Integer)
        Get
            Return _FreifelderGruppe_FreifelderFelder
        End Get
        Set(value As Nullable(Of Integer))
            ' Order matters: the key change is reported, and forwarded to the host under its own
            ' name, before the extra notification for the navigation property. Setting 5 therefore
            ' yields two host events, first FreifelderGruppe_FreifelderFelder and then
            ' FreifelderGruppeCollection.
            ReportPropertyChanging("FreifelderGruppe_FreifelderFelder")
            _FreifelderGruppe_FreifelderFelder = value
            ReportPropertyChanged("FreifelderGruppe_FreifelderFelder")
            OnFreifelderGruppe_FreifelderFelderChanged()
        End Set
    End Property

    <EdmRelationshipNavigationProperty("LightSwitchApplication", "FreifelderGruppe_FreifelderFelder", "FreifelderGruppe")>
    <DataMember>
    <SoapIgnore>
    <XmlIgnore>
    Public Property FreifelderGruppeCollection As FreifelderGruppe
        Get
            ' Reads the single related group through the reference's Value, which is Nothing when
            ' the reference holds no group.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FreifelderGruppe)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderGruppe").Value
        End Get
        Set(value As FreifelderGruppe)
            ' Assigning Nothing clears the link; assigning a group replaces any previous one,
            ' because the reference end holds a single group.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FreifelderGruppe)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderGruppe").Value = value
        End Set
    End Property

    <DataMember>
    <System.ComponentModel.Browsable(False)>
    Public Property FreifelderGruppeCollectionReference As EntityReference(Of FreifelderGruppe)
        Get
            ' Exposes the EntityReference itself for loading and key access; Browsable(False)
            ' keeps it out of property grids.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FreifelderGruppe)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderGruppe")
        End Get
        Set(value As EntityReference(Of FreifelderGruppe))
            ' Nothing is ignored; a non-null reference is attached with
            ' InitializeRelatedReference, as for a deserialized reference.
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FreifelderGruppe)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderGruppe", value)
        End Set
    End Property

    Private Property IImplementation_Id As Integer Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(value As Integer)
            Id = value
        End Set
    End Property

    Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(value As Byte())
            RowVersion = value
        End Set
    End Property

    Private Property IImplementation_Bezeichnung As String Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(value As String)
            Bezeichnung = value
        End Set
    End Property

    Private Property IImplementation_FreifelderGruppeCollection As IEntityImplementation Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.FreifelderGruppeCollection
        Get
            Return FreifelderGruppeCollection
        End Get
        Set(value As IEntityImplementation)
            ' DirectCast throws InvalidCastException if the value is some other
            ' IEntityImplementation; Nothing passes through and clears the link.
            FreifelderGruppeCollection = DirectCast(value, FreifelderGruppe)
            ' Raised by hand because the assignment goes through the relationship manager, not
            ' through ReportPropertyChanged on this entity.
            If __host IsNot Nothing Then __host.RaisePropertyChanged("FreifelderGruppeCollection")
        End Set
    End Property

    ''' <summary>
    ''' Lets the host refresh the navigation property when only the key changed; without it the host
    ''' would hear only about the key.
    ''' </summary>
    Private Sub OnFreifelderGruppe_FreifelderFelderChanged()
        If __host IsNot Nothing Then __host.RaisePropertyChanged("FreifelderGruppeCollection")
    End Sub

    Private ReadOnly Property IEntityImplementation_Host As IEntityImplementationHost Implements IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property

    Private Sub IEntityImplementation_Initialize(host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
        __host = host
    End Sub

    ''' <summary>
    ''' Forwards every reported property to the host after the base handling; nothing is forwarded
    ''' before Initialize.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(propertyName As String)
        MyBase.OnPropertyChanged(propertyName)
        If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
    End Sub

End Class
End Namespace
