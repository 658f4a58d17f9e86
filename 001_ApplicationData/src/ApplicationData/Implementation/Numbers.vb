' Defines the Numbers entity as an Entity Framework EntityObject that LightSwitch reaches through
' two interfaces. Scalar values live in private backing fields, and each public setter wraps its
' write between ReportPropertyChanging and ReportPropertyChanged so the object context can record
' the change. The OnPropertyChanged override then passes the property name on to the LightSwitch
' host. The five relationship properties keep no fields of their own; they ask the
' RelationshipManager for the related collection by relationship and role name. The private
' interface members forward to the public properties, so reads and writes from LightSwitch take
' the same path, and until Initialize supplies a host, notifications stop at the base class.
Imports System.CodeDom.Compiler
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details
Imports LightSwitchApplication

Namespace ApplicationData.Implementation

    ''' <summary>
    ''' EdmEntityType ties the class to the "Numbers" type in the LightSwitchApplication model.
    ''' DataContract with IsReference set keeps object references when serializing, so an entity
    ''' reached through several relationships is written once.
    ''' </summary>
    <Serializable> _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
    <Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Numbers")> _
    <global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class Numbers
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation
        Implements Microsoft.LightSwitch.Internal.IEntityImplementation
#Region "Factory Method"

        '''<summary>
        ''' Create a new Numbers object.
        '''</summary>
        '''<param name="id">Initial value of the Id property.</param>
        '''<param name="rowVersion">Initial value of the RowVersion property.</param>
        '''<param name="name">Initial value of the Name property.</param>
        Public Shared Function CreateNumbers(id As Integer, rowVersion As Byte(), name As String) As Numbers
            ' Only the three scalars mapped as non-nullable are set here, while Prefix, Number and
            ' all relationships stay empty. For example, CreateNumbers(0, rv, "A") reports nothing
            ' for Id, because the field already holds 0 and the Id setter skips equal values, but
            ' it still reports RowVersion and Name.
            Dim numbers As New Numbers()
            numbers.Id = id
            numbers.RowVersion = rowVersion
            numbers.Name = name
            Return numbers
        End Function

#End Region
#Region "Primitive Properties"

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(value As Integer)
                ' Id is the only property here that compares before reporting, so assigning the
                ' current key raises neither event. Every other setter reports on each assignment,
                ' even when the value is unchanged.
                If Me._Id <> value Then
                    ' Changing is reported before the field is written so the tracker can still
                    ' read the old value, and Changed is reported after it so the new one is seen.
                    Me.ReportPropertyChanging("Id")
                    Me._Id = value
                    Me.ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Starts at 0 until set through the factory, the setter or the interface.
        ''' </summary>
        Private _Id As Integer

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
        Public Property RowVersion() As Byte()
            Get
                ' The getter passes the field through GetValidValue instead of returning it
                ' directly. The setter below stores the array reference it is given.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set(value As Byte())
                ' There is no equality check, so assigning the same array reference still reports
                ' a change.
                Me.ReportPropertyChanging("RowVersion")
                Me._RowVersion = value
                Me.ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), Global.System.Runtime.Serialization.DataMember()> _
        Public Property Name() As String
            Get
                Return Me._Name
            End Get
            Set(value As String)
                ' The setter does not check for Nothing; only the IsNullable:=False mapping above
                ' marks the column as required.
                Me.ReportPropertyChanging("Name")
                Me._Name = value
                Me.ReportPropertyChanged("Name")
            End Set
        End Property
        Private _Name As String

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
        Public Property Prefix() As String
            Get
                ' Prefix is mapped as nullable and stays Nothing unless something assigns it.
                Return Me._Prefix
            End Get
            Set(value As String)
                Me.ReportPropertyChanging("Prefix")
                Me._Prefix = value
                Me.ReportPropertyChanged("Prefix")
            End Set
        End Property
        Private _Prefix As String

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), Global.System.Runtime.Serialization.DataMember()> _
        Public Property Number() As Nullable(Of Double)
            Get
                ' Has no value until assigned, because the factory does not set it.
                Return Me._Number
            End Get
            Set(value As Nullable(Of Double))
                Me.ReportPropertyChanging("Number")
                Me._Number = Value
                Me.ReportPropertyChanged("Number")
            End Set
        End Property
        Private _Number As Nullable(Of Double)

#End Region
#Region "Navigation Properties"

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Patient_Numbers", "Patient"), Global.System.Runtime.Serialization.DataMember(), Global.System.Xml.Serialization.XmlIgnore(), Global.System.Xml.Serialization.SoapIgnore()> _
        Public Property Patientnummer() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Patient)
            Get
                ' The collection is found by the relationship name
                ' "LightSwitchApplication.Patient_Numbers" and the role "Patient", not by this
                ' property's name, so renaming the property does not change which rows it reaches.
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Numbers", "Patient")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Patient))
                ' Assigning Nothing is silently ignored and leaves the current collection in
                ' place. Any other collection is handed to InitializeRelatedCollection to become
                ' the Patient end of this relationship.
                If (value IsNot Nothing) Then
                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Patient)("LightSwitchApplication.Patient_Numbers", "Patient", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Garant_Numbers", "Garant"), Global.System.Runtime.Serialization.DataMember(), Global.System.Xml.Serialization.SoapIgnore(), Global.System.Xml.Serialization.XmlIgnore()> _
        Public Property NumbersGarant() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Garant)
            Get
                ' Same pattern, resolved through the relationship "Garant_Numbers" with the role
                ' "Garant".
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Garant)("LightSwitchApplication.Garant_Numbers", "Garant")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Garant))
                ' Nothing is ignored here as well; only a real collection is attached.
                If (value IsNot Nothing) Then
                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Garant)("LightSwitchApplication.Garant_Numbers", "Garant", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Mitarbeiter_Numbers", "Mitarbeiter"), Global.System.Runtime.Serialization.DataMember(), Global.System.Xml.Serialization.SoapIgnore(), Global.System.Xml.Serialization.XmlIgnore()> _
        Public Property MitarbeiterNumbers() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Mitarbeiter)
            Get
                ' Resolved through "Mitarbeiter_Numbers" with the role "Mitarbeiter".
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_Numbers", "Mitarbeiter")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Mitarbeiter))
                If (value IsNot Nothing) Then
                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Mitarbeiter)("LightSwitchApplication.Mitarbeiter_Numbers", "Mitarbeiter", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Medikamente_Numbers", "Medikamente"), Global.System.Runtime.Serialization.DataMember(), Global.System.Xml.Serialization.SoapIgnore(), Global.System.Xml.Serialization.XmlIgnore()> _
        Public Property MedikamenteNumbers() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Medikamente)
            Get
                ' Resolved through "Medikamente_Numbers" with the role "Medikamente".
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Medikamente)("LightSwitchApplication.Medikamente_Numbers", "Medikamente")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Medikamente))
                If (value IsNot Nothing) Then
                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Medikamente)("LightSwitchApplication.Medikamente_Numbers", "Medikamente", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' No Metadata Documentation available.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffKopf_Numbers", "ReOffKopf"), Global.System.Runtime.Serialization.DataMember(), Global.System.Xml.Serialization.SoapIgnore(), Global.System.Xml.Serialization.XmlIgnore()> _
        Public Property ReOffKopfCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffKopf)
            Get
                ' Resolved through "ReOffKopf_Numbers" with the role "ReOffKopf".
                Return DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Numbers", "ReOffKopf")
            End Get
            Set(value As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffKopf))
                If (value IsNot Nothing) Then
                    DirectCast(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_Numbers", "ReOffKopf", value)
                End If
            End Set
        End Property

#End Region
#Region "Explicit Properties"

        ''' <summary>
        ''' These private members are reachable only through the DetailsClass interface. Each one
        ''' forwards to the matching public property, so interface writes raise the same change
        ''' reports.
        ''' </summary>
        Private Property IDetailsPropertyFrom_Id() As Integer Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(value As Integer)
                Id = value
            End Set
        End Property
        Private Property IDetailsPropertyFrom_RowVersion() As Byte() Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(value As Byte())
                RowVersion = value
            End Set
        End Property
        Private Property IDetailsPropertyFrom_Name() As String Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Name
            Get
                Return Name
            End Get
            Set(value As String)
                Name = value
            End Set
        End Property
        Private Property IDetailsPropertyFrom_Prefix() As String Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Prefix
            Get
                Return Prefix
            End Get
            Set(value As String)
                Prefix = value
            End Set
        End Property
        Private Property IDetailsPropertyFrom_Number() As Nullable(Of Double) Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Number
            Get
                Return Number
            End Get
            Set(value As Nullable(Of Double))
                Number = value
            End Set
        End Property
        ''' <summary>
        ''' The collections are exposed to the interface as a non-generic, read-only IEnumerable, so
        ''' the interface can enumerate related rows but cannot replace the collection.
        ''' </summary>
        Private ReadOnly Property IDetailsPropertyFrom_Patientnummer() As System.Collections.IEnumerable Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.Patientnummer
            Get
                Return Patientnummer
            End Get
        End Property
        Private ReadOnly Property IDetailsPropertyFrom_NumbersGarant() As System.Collections.IEnumerable Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.NumbersGarant
            Get
                Return NumbersGarant
            End Get
        End Property
        Private ReadOnly Property IDetailsPropertyFrom_MitarbeiterNumbers() As System.Collections.IEnumerable Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.MitarbeiterNumbers
            Get
                Return MitarbeiterNumbers
            End Get
        End Property
        Private ReadOnly Property IDetailsPropertyFrom_MedikamenteNumbers() As System.Collections.IEnumerable Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.MedikamenteNumbers
            Get
                Return MedikamenteNumbers
            End Get
        End Property
        Private ReadOnly Property IDetailsPropertyFrom_ReOffKopfCollection() As System.Collections.IEnumerable Implements LightSwitchApplication.Numbers.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return ReOffKopfCollection
            End Get
        End Property
        ''' <summary>
        ''' Returns whatever Initialize stored, or Nothing if it has not been called yet.
        ''' </summary>
        Private ReadOnly Property LsHost() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property
        ''' <summary>
        ''' A later call replaces the host, and from then on notifications go only to the new one.
        ''' </summary>
        Private Sub LsInitialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        ''' <summary>
        ''' The base class raises its own PropertyChanged first, and only afterwards is the same
        ''' property name relayed to the LightSwitch host.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            ' Without a host, for example on an object just built by CreateNumbers, the change is
            ' not relayed any further.
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

    End Class

End Namespace
