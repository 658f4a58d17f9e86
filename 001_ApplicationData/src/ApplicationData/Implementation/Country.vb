' Maps a Country row to an Entity Framework entity that the LightSwitch data layer reaches through
' the DetailsClass.IImplementation interface. Scalar setters report changes to the base
' EntityObject. Its OnPropertyChanged override then passes the property name to the host that
' IEntityImplementation.Initialize stored, so change tracking and host notification happen in one
' step. Five navigation properties read and attach related Patient, Garant and Mitarbeiter
' collections through the relationship manager by association name, and three of them reach
' Patient through separate associations. The explicit interface members only forward to the public
' properties, so every write through the interface takes the same reporting path.
Imports LightSwitchApplication
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation
''' <summary>
''' DataContract with IsReference set makes the data contract serializer write each entity once and
''' refer back to it afterwards, which the cycles formed by the navigation properties need.
''' </summary>
<Serializable>
<DataContract(IsReference:=True)>
<DebuggerNonUserCode>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Country")>
Public Class Country
    Inherits EntityObject
    Implements LightSwitchApplication.Country.DetailsClass.IImplementation

    Private _Id As Integer
    Private _RowVersion As Byte()
    Private _Code As String
    Private _Bezeichnung As String
    ''' <summary>
    ''' Target for forwarded property-change notifications; it is Nothing until it is set.
    ''' </summary>
    Private __host As IEntityImplementationHost

    <DebuggerNonUserCode>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Fills each non-nullable scalar through its setter, so the assignments raise change reports.
    ''' The Id setter skips equal values: CreateCountry(0, ...) leaves _Id at its default 0 and
    ''' reports nothing for Id, while RowVersion, Code and Bezeichnung report even when unchanged.
    ''' </summary>
    Public Shared Function CreateCountry(id As Integer, rowVersion As Byte(), code As String, bezeichnung As String) As Country
        Dim entity As Country = New Country()
        entity.Id = id
        entity.RowVersion = rowVersion
        entity.Code = code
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
            ' Reports only when the key actually changes; assigning the current value raises no
            ' change events, unlike the other setters.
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
            ' Reports before and after the assignment even if the value is unchanged; the changing
            ' call comes first so the tracker can record the original value.
            ReportPropertyChanging("RowVersion")
            _RowVersion = value
            ReportPropertyChanged("RowVersion")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            _Code = value
            ReportPropertyChanged("Code")
        End Set
    End Property

    <DataMember>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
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

    <SoapIgnore>
    <XmlIgnore>
    <DataMember>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Patient_Country", "Patient")>
    Public Property Land As EntityCollection(Of Patient)
        Get
            ' Returns the live related collection for the Patient_Country association; additions
            ' and removals on it are tracked by the relationship manager.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country", "Patient")
        End Get
        Set(value As EntityCollection(Of Patient))
            ' A Nothing value is ignored, so this setter cannot clear the collection; a non-null
            ' one is attached with InitializeRelatedCollection, as when a deserialized collection
            ' is reattached.
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country", "Patient", value)
        End Set
    End Property

    <XmlIgnore>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Patient_Country1", "Patient")>
    <DataMember>
    <SoapIgnore>
    Public Property e_Land As EntityCollection(Of Patient)
        Get
            ' Same Patient type as Land but through the Patient_Country1 association, so this
            ' collection holds a separate set of patients.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country1", "Patient")
        End Get
        Set(value As EntityCollection(Of Patient))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country1", "Patient", value)
        End Set
    End Property

    <SoapIgnore>
    <XmlIgnore>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Patient_Country2", "Patient")>
    <DataMember>
    Public Property ag_Land As EntityCollection(Of Patient)
        Get
            ' Third Patient association, Patient_Country2; membership here is independent of Land
            ' and e_Land.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country2", "Patient")
        End Get
        Set(value As EntityCollection(Of Patient))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Country2", "Patient", value)
        End Set
    End Property

    <XmlIgnore>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Garant_Country", "Garant")>
    <DataMember>
    <SoapIgnore>
    Public Property CountryGarant As EntityCollection(Of Garant)
        Get
            ' Related Garant entities through Garant_Country; the setter follows the same
            ' Nothing-skipping rule as Land.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Garant)("LightSwitchApplication.Garant_Country", "Garant")
        End Get
        Set(value As EntityCollection(Of Garant))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Garant)("LightSwitchApplication.Garant_Country", "Garant", value)
        End Set
    End Property

    <XmlIgnore>
    <DataMember>
    <SoapIgnore>
    <EdmRelationshipNavigationProperty("LightSwitchApplication", "Mitarbeiter_Country", "Mitarbeiter")>
    Public Property MitarbeiterCollection As EntityCollection(Of Mitarbeiter)
        Get
            ' Related Mitarbeiter entities through Mitarbeiter_Country, read from the relationship
            ' manager on each access.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_Country", "Mitarbeiter")
        End Get
        Set(value As EntityCollection(Of Mitarbeiter))
            If value IsNot Nothing Then DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_Country", "Mitarbeiter", value)
        End Set
    End Property

    ''' <summary>
    ''' Interface members forward to the public properties rather than the fields, so writes through
    ''' the interface still report changes and reach the host.
    ''' </summary>
    Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Country.DetailsClass.IImplementation.Id
        Get
            Return Id
        End Get
        Set(value As Integer)
            Id = value
        End Set
    End Property

    Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Country.DetailsClass.IImplementation.RowVersion
        Get
            Return RowVersion
        End Get
        Set(value As Byte())
            RowVersion = value
        End Set
    End Property

    Private Property IImplementation_Code As String Implements LightSwitchApplication.Country.DetailsClass.IImplementation.Code
        Get
            Return Code
        End Get
        Set(value As String)
            Code = value
        End Set
    End Property

    Private Property IImplementation_Bezeichnung As String Implements LightSwitchApplication.Country.DetailsClass.IImplementation.Bezeichnung
        Get
            Return Bezeichnung
        End Get
        Set(value As String)
            Bezeichnung = value
        End Set
    End Property

    ''' <summary>
    ''' The interface exposes collections as read-only IEnumerable, so callers using it can
    ''' enumerate related patients but cannot replace the collection.
    ''' </summary>
    Private ReadOnly Property IImplementation_Land As IEnumerable Implements LightSwitchApplication.Country.DetailsClass.IImplementation.Land
        Get
            Return Land
        End Get
    End Property

    Private ReadOnly Property IImplementation_e_Land As IEnumerable Implements LightSwitchApplication.Country.DetailsClass.IImplementation.e_Land
        Get
            Return e_Land
        End Get
    End Property

    Private ReadOnly Property IImplementation_ag_Land As IEnumerable Implements LightSwitchApplication.Country.DetailsClass.IImplementation.ag_Land
        Get
            Return ag_Land
        End Get
    End Property

    Private ReadOnly Property IImplementation_CountryGarant As IEnumerable Implements LightSwitchApplication.Country.DetailsClass.IImplementation.CountryGarant
        Get
            Return CountryGarant
        End Get
    End Property

    Private ReadOnly Property IImplementation_MitarbeiterCollection As IEnumerable Implements LightSwitchApplication.Country.DetailsClass.IImplementation.MitarbeiterCollection
        Get
            Return MitarbeiterCollection
        End Get
    End Property

    Private ReadOnly Property IEntityImplementation_Host As IEntityImplementationHost Implements IEntityImplementation.Host
        Get
            Return __host
        End Get
    End Property

    ''' <summary>
    ''' Host notifications begin only after this call; changes reported before it go to the base
    ''' class alone.
    ''' </summary>
    Private Sub IEntityImplementation_Initialize(host As IEntityImplementationHost) Implements IEntityImplementation.Initialize
        __host = host
    End Sub

    Protected Overrides Sub OnPropertyChanged(propertyName As String)
        ' The base notification runs first and the host then receives the same property name; the
        ' Nothing check keeps entities that were never initialized usable.
        MyBase.OnPropertyChanged(propertyName)
        If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
    End Sub

End Class
End Namespace
