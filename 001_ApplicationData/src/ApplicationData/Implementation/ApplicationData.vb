' Defines Entity Framework entity classes for three LightSwitch entity types: a tax record with
' child detail rows, the detail rows themselves, and a tariff child row linked to a ModusTarif.
' Each class derives from EntityObject and keeps scalar values in private backing fields. Every
' setter wraps its write in ReportPropertyChanging and ReportPropertyChanged, so the EF change
' tracker records the edit; the OnPropertyChanged override then forwards the same property name to
' the LightSwitch host, but only after Initialize has stored that host. Relationships have no
' fields at all: each navigation property asks the RelationshipManager for the association and
' role named in its attribute. LightSwitch reaches each entity through private explicit
' IImplementation members that call the public properties, so host-driven edits follow the same
' tracking and notification path.
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Server
Imports ApplicationData.Implementation

Namespace ApplicationData.Implementation

    #Region "Client Shared Types"

    #Region "Entities"
    ''' <summary>
    ''' EdmEntityType binds the class to the conceptual type LightSwitchApplication.MWST.
    ''' DataContract with IsReference true makes the data contract serializer keep object identity,
    ''' so the two-way links between MWST and its related rows serialize as references instead of
    ''' repeating nested copies. DebuggerNonUserCode makes the debugger step over these members.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true), _
     Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="MWST"), _
     Global.System.SerializableAttribute()> _
    Public Class MWST
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.MWST.DetailsClass.IImplementation, Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        #Region "Factory Method"

        '''<summary>
        ''' Create a new MWST object.
        '''</summary>
        Public Shared Function CreateMWST(bezeichnung As String, id As Integer, rowVersion As Byte()) As MWST

            ' Each value goes through its public setter, so every assignment raises change
            ' notifications. A new object has no host yet, so only the base notification fires.
            ' With id 0 no Id notification fires either, because _Id already holds 0 and the Id
            ' setter's equality guard skips the report.
            Dim result As New MWST
            result.Bezeichnung = bezeichnung
            result.Id = id
            result.RowVersion = rowVersion
            Return result

        End Function

        #End Region
        #Region "Simple Properties"
        ''' <summary>
        ''' Required in the model (IsNullable false) but not a key. Unlike Id, this setter reports a
        ''' change even when the new string equals the old one.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set(ByVal value As String)
                ' Changing must come before the field write and Changed after it, so the change
                ' tracker can take the old value first and then mark the member modified.
                ' Reversing the order would record the new value as the original.
                ReportPropertyChanging("Bezeichnung")
                Me._Bezeichnung = value
                ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As String

        ''' <summary>
        ''' EntityKeyProperty true makes Id the entity key that EF uses to identify this object in
        ''' its state manager.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
        Global.System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Only a different value reaches the tracker. Assigning the current key again is a
                ' complete no-op and raises no PropertyChanged to the host either.
                If Not (Me._Id = value) Then
                    ReportPropertyChanging("Id")
                    Me._Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer

        ''' <summary>
        ''' Required byte-array value; like the other non-key scalars it reports a change on every
        ''' assignment, whether or not the bytes differ.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property RowVersion() As Byte()
            Get
                ' The getter hands back the result of StructuralObject.GetValidValue for the
                ' stored array, not the field itself.
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set(ByVal value As Byte())
                ReportPropertyChanging("RowVersion")
                Me._RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        #End Region
        #Region "Navigation Properties"
        ''' <summary>
        ''' XmlIgnore and SoapIgnore keep the collection out of XML and SOAP serialization, while
        ''' DataMember still includes it in data contract serialization. The navigation attribute
        ''' names the association MWST_MWSTDetail and the MWSTDetail end that this property reads.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "MWST_MWSTDetail", "MWSTDetail")> _
        Public Property MWSTDetail() As Global.System.Data.Objects.DataClasses.EntityCollection(Of MWSTDetail)
            Get
                ' Nothing is cached on the object. Each call asks the RelationshipManager for the
                ' collection at the MWSTDetail end of LightSwitchApplication.MWST_MWSTDetail. The
                ' association and role strings must match the attribute above and the model, or
                ' the lookup fails at runtime.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MWSTDetail)("LightSwitchApplication.MWST_MWSTDetail", "MWSTDetail")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of MWSTDetail))
                ' Assigning Nothing is silently ignored, so this setter can never clear or detach
                ' the collection. It only installs a supplied collection.
                If Not value Is Nothing Then
                    ' InitializeRelatedCollection attaches an existing EntityCollection under this
                    ' association and role, for example one rebuilt during deserialization. Normal
                    ' code adds and removes items on the collection returned by the getter
                    ' instead.
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MWSTDetail)("LightSwitchApplication.MWST_MWSTDetail", "MWSTDetail", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same lookup pattern as the detail collection, here for Medikamente rows through the
        ''' Medikamente_MWST association. Nothing assignments are ignored in the same way.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Medikamente_MWST", "Medikamente")> _
        Public Property Medikamente() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Medikamente)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Medikamente)("LightSwitchApplication.Medikamente_MWST", "Medikamente")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Medikamente))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Medikamente)("LightSwitchApplication.Medikamente_MWST", "Medikamente", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' TarifSetItem rows related through TarifSetItem_MWST; resolved on every access by
        ''' association and role name.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "TarifSetItem_MWST", "TarifSetItem")> _
        Public Property TarifSetItem() As Global.System.Data.Objects.DataClasses.EntityCollection(Of TarifSetItem)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TarifSetItem)("LightSwitchApplication.TarifSetItem_MWST", "TarifSetItem")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of TarifSetItem))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TarifSetItem)("LightSwitchApplication.TarifSetItem_MWST", "TarifSetItem", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' The property is named Labor01, but its element type is Labor and it reads the Labor_MWST
        ''' association with role Labor. Do not confuse it with Labor01Collection below, which holds
        ''' Labor01 entities.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Labor_MWST", "Labor")> _
        Public Property Labor01() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Labor)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Labor)("LightSwitchApplication.Labor_MWST", "Labor")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Labor))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Labor)("LightSwitchApplication.Labor_MWST", "Labor", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Holds Labor01 entities through the Labor01_MWST association. It is a separate
        ''' relationship from the Labor01 property above.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Labor01_MWST", "Labor01")> _
        Public Property Labor01Collection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Labor01)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Labor01)("LightSwitchApplication.Labor01_MWST", "Labor01")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Labor01))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Labor01)("LightSwitchApplication.Labor01_MWST", "Labor01", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Tarif01 rows related through Tarif01_MWST; same get-by-name and ignore-Nothing behaviour
        ''' as the other collections.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "Tarif01_MWST", "Tarif01")> _
        Public Property Tarif01Collection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of Tarif01)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Tarif01)("LightSwitchApplication.Tarif01_MWST", "Tarif01")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of Tarif01))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Tarif01)("LightSwitchApplication.Tarif01_MWST", "Tarif01", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' ReOffKopf rows through ReOffKopf_MWST.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffKopf_MWST", "ReOffKopf")> _
        Public Property ReOffKopfCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffKopf)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_MWST", "ReOffKopf")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffKopf))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffKopf)("LightSwitchApplication.ReOffKopf_MWST", "ReOffKopf", value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' ReOffPos rows through ReOffPos_MWST; the last of the eight one-to-many navigations from
        ''' MWST.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ReOffPos_MWST", "ReOffPos")> _
        Public Property ReOffPosCollection() As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffPos)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_MWST", "ReOffPos")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of ReOffPos))
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_MWST", "ReOffPos", value)
                End If
            End Set
        End Property

        #End Region

        #Region "MWST.DetailsClass.IImplementation"

        ''' <summary>
        ''' These private members implement the DetailsClass interface explicitly, so LightSwitch
        ''' can read and write the entity without them appearing in the public surface. Each one
        ''' simply delegates to the public property, so change tracking and host notification still
        ''' happen.
        ''' </summary>
        Private Property Bezeichnung_IImplementation() As String Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(value As String)
                Me.Bezeichnung = value
            End Set
        End Property

        ''' <summary>
        ''' Writes through the public Id setter, so the same equality guard applies: the host
        ''' setting the current key produces no notification.
        ''' </summary>
        Private Property Id_IImplementation() As Integer Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the public RowVersion getter's result, which passes through GetValidValue, not
        ''' the raw field.
        ''' </summary>
        Private Property RowVersion_IImplementation() As Byte() Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Related collections reach the interface only as read-only, non-generic IEnumerable.
        ''' Callers can enumerate them but cannot replace the collection through this path.
        ''' </summary>
        Private ReadOnly Property MWSTDetail_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.MWSTDetail
            Get
                return MWSTDetail
            End Get
        End Property

        Private ReadOnly Property Medikamente_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Medikamente
            Get
                return Medikamente
            End Get
        End Property

        Private ReadOnly Property TarifSetItem_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.TarifSetItem
            Get
                return TarifSetItem
            End Get
        End Property

        ''' <summary>
        ''' The interface member named Labor01 returns the collection of Labor entities, matching
        ''' the public Labor01 property.
        ''' </summary>
        Private ReadOnly Property Labor01_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Labor01
            Get
                return Labor01
            End Get
        End Property

        Private ReadOnly Property Labor01Collection_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Labor01Collection
            Get
                return Labor01Collection
            End Get
        End Property

        Private ReadOnly Property Tarif01Collection_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Tarif01Collection
            Get
                return Tarif01Collection
            End Get
        End Property

        Private ReadOnly Property ReOffKopfCollection_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                return ReOffKopfCollection
            End Get
        End Property

        Private ReadOnly Property ReOffPosCollection_IImplementation() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.ReOffPosCollection
            Get
                return ReOffPosCollection
            End Get
        End Property

        #End Region

        ''' <summary>
        ''' Set only by Initialize. Until then it stays Nothing, and no change reaches the
        ''' LightSwitch side.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        Private ReadOnly Property Host() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Must run before host-side notifications are expected. Property changes made earlier,
        ''' including those from the factory method, only reach EF's own PropertyChanged. Calling it
        ''' again replaces the previous host.
        ''' </summary>
        Private Sub Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' ReportPropertyChanged ends up here, so every tracked scalar change first raises the
        ''' normal EntityObject PropertyChanged event and is then relayed to the host under the same
        ''' property name.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As string)
            MyBase.OnPropertyChanged(propertyName)

            ' The null check lets the entity be created, filled and tracked by EF alone before a
            ' host is attached.
            If Host IsNot Nothing Then Host.RaisePropertyChanged(propertyName)
        End Sub

    End Class

    ''' <summary>
    ''' Entity type MWSTDetail, with the same serialization, tracking and host-forwarding structure
    ''' as MWST. It holds a single reference back to one MWST instead of collections.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true), _
     Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="MWSTDetail"), _
     Global.System.SerializableAttribute()> _
    Public Class MWSTDetail
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation, Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        #Region "Factory Method"

        '''<summary>
        ''' Create a new MWSTDetail object.
        '''</summary>
        Public Shared Function CreateMWSTDetail(id As Integer, rowVersion As Byte(), prozent As Decimal, gültig_Ab As Date, gültig_bis As Date, code As String, bezeichnung As String, mWST_MWSTDetail As Integer) As MWSTDetail

            ' Every argument goes through its setter. The integer mWST_MWSTDetail is stored as a
            ' scalar here; setting it also calls the handler that signals the MWSTDetailCollection
            ' navigation, which does nothing while no host is attached.
            Dim result As New MWSTDetail
            result.Id = id
            result.RowVersion = rowVersion
            result.Prozent = prozent
            result.Gültig_Ab = gültig_Ab
            result.Gültig_bis = gültig_bis
            result.Code = code
            result.Bezeichnung = bezeichnung
            result.MWST_MWSTDetail = mWST_MWSTDetail
            Return result

        End Function

        #End Region
        #Region "Simple Properties"
        ''' <summary>
        ''' Key property of the detail row; same guarded-setter behaviour as the key of MWST.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
        Global.System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Writing an unchanged key raises nothing. For example, a freshly created row (Id
                ' 0) given id 0 reports no change.
                If Not (Me._Id = value) Then
                    ReportPropertyChanging("Id")
                    Me._Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer

        ''' <summary>
        ''' Required byte array with unconditional change reporting; the getter returns it through
        ''' GetValidValue.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property RowVersion() As Byte()
            Get
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set(ByVal value As Byte())
                ReportPropertyChanging("RowVersion")
                Me._RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        ''' <summary>
        ''' Decimal in the model, not nullable. Any value, including 0 or a negative number, is
        ''' accepted here; no range check runs in this setter.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Prozent() As Decimal
            Get
                Return Me._Prozent
            End Get
            Set(ByVal value As Decimal)
                ReportPropertyChanging("Prozent")
                Me._Prozent = value
                ReportPropertyChanged("Prozent")
            End Set
        End Property
        Private _Prozent As Decimal

        ''' <summary>
        ''' Non-nullable Date. The setter stores whatever it receives and reports the change.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Gültig_Ab() As Date
            Get
                Return Me._Gültig_Ab
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("Gültig_Ab")
                Me._Gültig_Ab = value
                ReportPropertyChanged("Gültig_Ab")
            End Set
        End Property
        Private _Gültig_Ab As Date

        ''' <summary>
        ''' Non-nullable Date, stored and reported the same way as Gültig_Ab. This setter does not
        ''' compare the two dates.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Gültig_bis() As Date
            Get
                Return Me._Gültig_bis
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("Gültig_bis")
                Me._Gültig_bis = value
                ReportPropertyChanged("Gültig_bis")
            End Set
        End Property
        Private _Gültig_bis As Date

        ''' <summary>
        ''' Required string in the model, reported on every assignment, including reassignment of
        ''' the same text.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Code() As String
            Get
                Return Me._Code
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("Code")
                Me._Code = value
                ReportPropertyChanged("Code")
            End Set
        End Property
        Private _Code As String

        ''' <summary>
        ''' Required string with the same unconditional notification as Code.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("Bezeichnung")
                Me._Bezeichnung = value
                ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As String

        ''' <summary>
        ''' An integer named after the MWST_MWSTDetail association. Besides the normal tracking, its
        ''' setter also tells the host that the MWSTDetailCollection navigation may now show a
        ''' different MWST.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property MWST_MWSTDetail() As Integer
            Get
                Return Me._MWST_MWSTDetail
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("MWST_MWSTDetail")
                Me._MWST_MWSTDetail = value
                ReportPropertyChanged("MWST_MWSTDetail")
                ' Runs after the scalar notification, so the host sees the integer change first
                ' and the navigation change second. Removing this call would leave the host
                ' showing the old related MWST after the integer changes.
                OnMWST_MWSTDetailChanged()
            End Set
        End Property
        Private _MWST_MWSTDetail As Integer

        #End Region
        #Region "Navigation Properties"
        ''' <summary>
        ''' Despite its name, this navigation yields a single MWST: the MWST end of the
        ''' MWST_MWSTDetail association. It is the reverse of the MWSTDetail collection on MWST.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "MWST_MWSTDetail", "MWST")> _
        Public Property MWSTDetailCollection() As MWST
            Get
                ' Reads Value from the EntityReference each time, so the result follows whatever
                ' the relationship manager currently holds for this row.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.MWST_MWSTDetail", "MWST").Value
            End Get
            Set(ByVal value As MWST)
                ' Unlike the collection setters, this one has no Nothing guard. The value, Nothing
                ' included, is handed straight to the reference.
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.MWST_MWSTDetail", "MWST").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference object itself, for example to load or inspect the
        ''' relationship. Browsable false hides it from designers and property grids; DataMember
        ''' keeps it in data contract serialization.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.ComponentModel.Browsable(false)> _
        Public Property MWSTDetailCollectionReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of MWST)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.MWST_MWSTDetail", "MWST")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of MWST))
                ' A Nothing reference is ignored. Only a supplied EntityReference is attached
                ' through InitializeRelatedReference for this association and role.
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.MWST_MWSTDetail", "MWST", value)
                End If
            End Set
        End Property

        #End Region

        #Region "MWSTDetail.DetailsClass.IImplementation"

        ''' <summary>
        ''' Delegates to the guarded Id setter, keeping key writes from the host on the same tracked
        ''' path.
        ''' </summary>
        Private Property Id_IImplementation() As Integer Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property

        Private Property RowVersion_IImplementation() As Byte() Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Passes the decimal through unchanged; any tracking comes from the public Prozent setter.
        ''' </summary>
        Private Property Prozent_IImplementation() As Decimal Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Prozent
            Get
                Return Me.Prozent
            End Get
            Set(value As Decimal)
                Me.Prozent = value
            End Set
        End Property

        ''' <summary>
        ''' Passes dates straight through to the public properties; no conversion happens in this
        ''' mapping.
        ''' </summary>
        Private Property Gültig_Ab_IImplementation() As Date Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Gültig_Ab
            Get
                Return Me.Gültig_Ab
            End Get
            Set(value As Date)
                Me.Gültig_Ab = value
            End Set
        End Property

        Private Property Gültig_bis_IImplementation() As Date Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Gültig_bis
            Get
                Return Me.Gültig_bis
            End Get
            Set(value As Date)
                Me.Gültig_bis = value
            End Set
        End Property

        ''' <summary>
        ''' Code and Bezeichnung map one to one onto the public string properties.
        ''' </summary>
        Private Property Code_IImplementation() As String Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Code
            Get
                Return Me.Code
            End Get
            Set(value As String)
                Me.Code = value
            End Set
        End Property

        Private Property Bezeichnung_IImplementation() As String Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(value As String)
                Me.Bezeichnung = value
            End Set
        End Property

        ''' <summary>
        ''' The interface passes the related entity as the general IEntityImplementation type. The
        ''' getter returns the MWST as that type, and the setter casts back to MWST before
        ''' assigning.
        ''' </summary>
        Private Property MWSTDetailCollection_IImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.MWSTDetail.DetailsClass.IImplementation.MWSTDetailCollection
            Get
                Return Me.MWSTDetailCollection
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' CType to MWST fails with an exception if the host passes an implementation of
                ' another entity type. Nothing passes through and reaches the reference setter as
                ' Nothing.
                Me.MWSTDetailCollection = CType(value, MWST)
                ' An explicit host notification under the navigation's name, so the host is told
                ' about this change directly in this setter rather than relying on the scalar
                ' OnPropertyChanged path.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("MWSTDetailCollection")
            End Set
        End Property

        #End Region

        ''' <summary>
        ''' Raises the navigation change for the host only. EF's own PropertyChanged for the integer
        ''' has already fired from ReportPropertyChanged in the setter.
        ''' </summary>
        Private Sub OnMWST_MWSTDetailChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("MWSTDetailCollection")
        End Sub

        ''' <summary>
        ''' Same host slot as in MWST: Nothing until Initialize runs, and then the target of all
        ''' forwarded notifications.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        Private ReadOnly Property Host() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host; until this call neither scalar nor navigation changes reach
        ''' LightSwitch.
        ''' </summary>
        Private Sub Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' Relays each tracked scalar change to the host after the base event. Navigation names
        ''' reach the host through the explicit calls above instead.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As string)
            MyBase.OnPropertyChanged(propertyName)

            If Host IsNot Nothing Then Host.RaisePropertyChanged(propertyName)
        End Sub

    End Class

    ''' <summary>
    ''' Entity type ModusTarifChild: keyed, versioned, with a decimal value, a start date and a
    ''' single reference to a ModusTarif. It follows the same tracking and host pattern as
    ''' MWSTDetail.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true), _
     Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="ModusTarifChild"), _
     Global.System.SerializableAttribute()> _
    Public Class ModusTarifChild
        Inherits Global.System.Data.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation, Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        #Region "Factory Method"

        '''<summary>
        ''' Create a new ModusTarifChild object.
        '''</summary>
        Public Shared Function CreateModusTarifChild(id As Integer, rowVersion As Byte(), tp_Wert As Decimal, gueltig_ab As Date, modusTarifChild_ModusTarif As Integer) As ModusTarifChild

            ' Setting the ModusTarifChild_ModusTarif integer last also fires the ModusTarif
            ' navigation handler, which does nothing before a host is attached.
            Dim result As New ModusTarifChild
            result.Id = id
            result.RowVersion = rowVersion
            result.Tp_Wert = tp_Wert
            result.Gueltig_ab = gueltig_ab
            result.ModusTarifChild_ModusTarif = modusTarifChild_ModusTarif
            Return result

        End Function

        #End Region
        #Region "Simple Properties"
        ''' <summary>
        ''' Entity key; repeated assignment of the same id is skipped by the guard below.
        ''' </summary>
        <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
        Global.System.Runtime.Serialization.DataMemberAttribute()> _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' With a stored id of 5, setting 5 again raises nothing; setting 6 raises
                ' Changing, writes, then raises Changed.
                If Not (Me._Id = value) Then
                    ReportPropertyChanging("Id")
                    Me._Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer

        ''' <summary>
        ''' Non-key byte array, reported on every write and read back through GetValidValue.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property RowVersion() As Byte()
            Get
                Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._RowVersion)
            End Get
            Set(ByVal value As Byte())
                ReportPropertyChanging("RowVersion")
                Me._RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        ''' <summary>
        ''' Non-nullable decimal. The setter stores any value and reports it without comparing it to
        ''' the old one.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Tp_Wert() As Decimal
            Get
                Return Me._Tp_Wert
            End Get
            Set(ByVal value As Decimal)
                ReportPropertyChanging("Tp_Wert")
                Me._Tp_Wert = value
                ReportPropertyChanged("Tp_Wert")
            End Set
        End Property
        Private _Tp_Wert As Decimal

        ''' <summary>
        ''' Non-nullable start date. Note the spelling Gueltig_ab here, unlike Gültig_Ab in
        ''' MWSTDetail; the notification string must match the property name exactly.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property Gueltig_ab() As Date
            Get
                Return Me._Gueltig_ab
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("Gueltig_ab")
                Me._Gueltig_ab = value
                ReportPropertyChanged("Gueltig_ab")
            End Set
        End Property
        Private _Gueltig_ab As Date

        ''' <summary>
        ''' An integer named after the ModusTarifChild_ModusTarif association. Its setter raises the
        ''' scalar change and then signals the ModusTarif navigation to the host.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)> _
        Public Property ModusTarifChild_ModusTarif() As Integer
            Get
                Return Me._ModusTarifChild_ModusTarif
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ModusTarifChild_ModusTarif")
                Me._ModusTarifChild_ModusTarif = value
                ReportPropertyChanged("ModusTarifChild_ModusTarif")
                ' Keeps the host's view of the ModusTarif navigation in step with the integer. It
                ' is called after ReportPropertyChanged, so the scalar notification always comes
                ' first.
                OnModusTarifChild_ModusTarifChanged()
            End Set
        End Property
        Private _ModusTarifChild_ModusTarif As Integer

        #End Region
        #Region "Navigation Properties"
        ''' <summary>
        ''' Single ModusTarif reached through the ModusTarif end of the ModusTarifChild_ModusTarif
        ''' association; nothing is stored on this object itself.
        ''' </summary>
        <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
        Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
        Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "ModusTarifChild_ModusTarif", "ModusTarif")> _
        Public Property ModusTarif() As ModusTarif
            Get
                ' Looks up the reference by association and role on every read and returns its
                ' current Value.
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarif").Value
            End Get
            Set(ByVal value As ModusTarif)
                ' No Nothing guard: assigning Nothing passes straight through to the
                ' EntityReference's Value.
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarif").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Raw EntityReference for this association, hidden from designers by Browsable false but
        ''' kept as a data contract member.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute(), _
        Global.System.ComponentModel.Browsable(false)> _
        Public Property ModusTarifReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of ModusTarif)
            Get
                Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusTarif)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarif")
            End Get
            Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of ModusTarif))
                ' Ignores Nothing and attaches a supplied reference with
                ' InitializeRelatedReference, matching the pattern used for MWSTDetail.
                If Not value Is Nothing Then
                    CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ModusTarif)("LightSwitchApplication.ModusTarifChild_ModusTarif", "ModusTarif", value)
                End If
            End Set
        End Property

        #End Region

        #Region "ModusTarifChild.DetailsClass.IImplementation"

        ''' <summary>
        ''' Host writes to the key go through the guarded public setter.
        ''' </summary>
        Private Property Id_IImplementation() As Integer Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property

        Private Property RowVersion_IImplementation() As Byte() Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        ''' <summary>
        ''' Maps the decimal to the public Tp_Wert property, so host writes are tracked like direct
        ''' ones.
        ''' </summary>
        Private Property Tp_Wert_IImplementation() As Decimal Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Tp_Wert
            Get
                Return Me.Tp_Wert
            End Get
            Set(value As Decimal)
                Me.Tp_Wert = value
            End Set
        End Property

        ''' <summary>
        ''' Maps onto Gueltig_ab, the property spelled without an umlaut in this entity.
        ''' </summary>
        Private Property Gueltig_ab_IImplementation() As Date Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Gueltig_ab
            Get
                Return Me.Gueltig_ab
            End Get
            Set(value As Date)
                Me.Gueltig_ab = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the related ModusTarif as IEntityImplementation for the host. On set, the value
        ''' is cast back to ModusTarif, which fails with an exception for any other entity type.
        ''' </summary>
        Private Property ModusTarif_IImplementation() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.ModusTarif
            Get
                Return Me.ModusTarif
            End Get
            Set(value As Global.Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.ModusTarif = CType(value, ModusTarif)
                ' After the reference is assigned, the host hears about ModusTarif directly,
                ' because relationship changes are not reported through the scalar
                ' OnPropertyChanged path.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("ModusTarif")
            End Set
        End Property

        #End Region

        ''' <summary>
        ''' The shared reaction to a changed ModusTarifChild_ModusTarif integer. It does nothing
        ''' until Initialize has supplied a host.
        ''' </summary>
        Private Sub OnModusTarifChild_ModusTarifChanged()
            If __host IsNot Nothing Then __host.RaisePropertyChanged("ModusTarif")
        End Sub

        ''' <summary>
        ''' Host slot for this entity; it stays Nothing until Initialize runs.
        ''' </summary>
        Private __host As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost
        Private ReadOnly Property Host() As Global.Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Must be called before property edits are expected to reach LightSwitch; earlier edits
        ''' only update EF tracking and the base PropertyChanged event.
        ''' </summary>
        Private Sub Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Global.Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' Same relay as in the other entities: base event first, then the host under the identical
        ''' property name, and only when a host exists.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As string)
            MyBase.OnPropertyChanged(propertyName)

            If Host IsNot Nothing Then Host.RaisePropertyChanged(propertyName)
        End Sub

    End Class

    #End Region

    #End Region

End Namespace
