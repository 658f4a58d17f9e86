' Maps a FreifelderGruppe row to an Entity Framework entity that holds a Fenstername and the
' collection of FreifelderFelder belonging to it. The collection is the many side of the
' FreifelderGruppe_FreifelderFelder association, whose single side is
' FreifelderFelder.FreifelderGruppeCollection, so both sides are read from the relationship
' manager under the same association name. As in the other entities, setters report to the base
' class, and OnPropertyChanged forwards each change to the host once Initialize has stored it.
Imports LightSwitchApplication
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation
<Serializable>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<DebuggerNonUserCode>
<DataContract(IsReference:=True)>
<EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="FreifelderGruppe")>
Public Class FreifelderGruppe
    Inherits EntityObject
    Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation

    Private _Id As Integer
    Private _RowVersion As Byte()
    Private _Fenstername As String
    ''' <summary>
    ''' Host for change forwarding; it is Nothing until IEntityImplementation_Initialize runs.
    ''' </summary>
    Private __host As IEntityImplementationHost

    <DebuggerNonUserCode>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets all three required scalars through their setters; the group starts with an empty
    ''' FreifelderFelder collection, since none are passed.
    ''' </summary>
    Public Shared Function CreateFreifelderGruppe(id As Integer, rowVersion As Byte(), fenstername As String) As FreifelderGruppe
        Dim entity As FreifelderGruppe = New FreifelderGruppe()
        entity.Id = id
        entity.RowVersion = rowVersion
        entity.Fenstername = fenstername
        Return entity
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember>
    Public Property Id As Integer
        Get
            Return _Id
        End Get
        Set(value As Integer)
            ' Equal values are skipped, so CreateFreifelderGruppe(0, ...) raises no Id change on a
            ' fresh instance whose _Id is already 0.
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

    <DataMember>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property Fenstername As String
        Get
            Return _Fenstername
        End Get
        Set(value As String)
            ' Reported on every assignment, even when the value is unchanged.
            ReportPropertyChanging("Fenstername")
            _Fenstername = value
            ReportPropertyChanged("Fenstername")
        End Set
    End Property

    <EdmRelationshipNavigationProperty("LightSwitchApplication", "FreifelderGruppe_FreifelderFelder", "FreifelderFelder")>
    <SoapIgnore>
    <XmlIgnore>
    <DataMember>
    Public Property FreifelderFelder As EntityCollection(Of FreifelderFelder)
        Get
            ' Returns the tracked collection each time; adding a FreifelderFelder here links it to
            ' this group through the relationship manager.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FreifelderFelder)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderFelder")
        End Get
        Set(value As EntityCollection(Of FreifelderFelder))
            ' Nothing is skipped, so the collection cannot be removed; a non-null collection is
            ' attached with InitializeRelatedCollection.
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FreifelderFelder)("LightSwitchApplication.FreifelderGruppe_FreifelderFelder", "FreifelderFelder", value)
        End Set
    End Property

    Private Property IImplementation_Id As Integer Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(value As Integer)
            Id = value
        End Set
    End Property

    Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(value As Byte())
            RowVersion = value
        End Set
    End Property

    Private Property IImplementation_Fenstername As String Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.Fenstername
        Get
            Return Fenstername
        End Get
        Set(value As String)
            Fenstername = value
        End Set
    End Property

    ''' <summary>
    ''' The interface view is a read-only IEnumerable; callers using the interface can list the
    ''' fields but must use the public property to add or remove them.
    ''' </summary>
    Private ReadOnly Property IImplementation_FreifelderFelder As IEnumerable Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.FreifelderFelder
        Get
            Return Me.FreifelderFelder
        End Get
    End Property

    Private ReadOnly Property IEntityImplementation_Host As IEntityImplementationHost Implements IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property

    Private Sub IEntityImplementation_Initialize(host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
        __host = host
    End Sub

    ''' <summary>
    ''' The base notification runs first and then the host's; the Nothing check lets the entity work
    ''' before Initialize.
    ''' </summary>
    Protected Overrides Sub OnPropertyChanged(propertyName As String)
        MyBase.OnPropertyChanged(propertyName)
        If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
    End Sub

End Class
End Namespace
