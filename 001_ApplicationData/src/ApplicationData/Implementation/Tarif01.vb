' Defines the Tarif01 entity with its scalar fields, two single-valued links (MWST and Subtotal)
' and a TarifChild01 collection, and connects it to LightSwitch through
' DetailsClass.IImplementation. Each link has an Int32 scalar (Tarif01_MWST, Tarif01_Subtotal) as
' well as a navigation property that is resolved through the RelationshipManager. Writing either
' scalar first reports its own change and then raises the navigation property's name on the host,
' so listeners of MWST or Subtotal hear about it too. Writes through the interface forward to the
' public properties, and every host notification waits until Initialize has stored the host.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports Microsoft.LightSwitch.Internal

Namespace ApplicationData.Implementation
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Serializable(), _
     DataContract(IsReference:=True), _
     EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Tarif01"), _
     GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCode()> _
    Public Class Tarif01
        Inherits EntityObject
        Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation

        ''' <summary>
        ''' Leaves every field at its default: Id, Tarif01_MWST, Tarif01_Subtotal and Tp_Fr_Proz are
        ''' 0, and RowVersion and all strings are Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
        End Sub

#Region "Factory Method"

        '''<summary>
        ''' Create a new Tarif01 object.
        '''</summary>
        '''<param name="id">Initial value for the Id property.</param>
        '''<param name="rowVersion">Initial value for the RowVersion property.</param>
        '''<param name="erfassungscode">Initial value for the Erfassungscode property.</param>
        '''<param name="tarifcode">Initial value for the Tarifcode property.</param>
        '''<param name="leistung_D">Initial value for the Leistung_D property.</param>
        '''<param name="tp_Position">Initial value for the Tp_Position property.</param>
        '''<param name="tp_Fr_Proz">Initial value for the Tp_Fr_Proz property.</param>
        '''<param name="tarif01_MWST">Initial value for the Tarif01_MWST property.</param>
        '''<param name="tarif01_Subtotal">Initial value for the Tarif01_Subtotal property.</param>
        Public Shared Function CreateTarif01(id As Int32, rowVersion As Byte(), erfassungscode As String, tarifcode As String, leistung_D As String, tp_Position As String, tp_Fr_Proz As Decimal, tarif01_MWST As Int32, tarif01_Subtotal As Int32) As Tarif01
            ' Sets all nine properties marked IsNullable:=False, including the two Int32 link
            ' scalars, while Leistung_F, _I and _E stay Nothing. The MWST and Subtotal navigation
            ' properties are not touched here, only the scalar values. With no host set yet, the
            ' OnTarif01_MWSTChanged and OnTarif01_SubtotalChanged calls made by the setters do
            ' nothing.
            Dim newTarif01 As New Tarif01()
            newTarif01.Id = id
            newTarif01.RowVersion = rowVersion
            newTarif01.Erfassungscode = erfassungscode
            newTarif01.Tarifcode = tarifcode
            newTarif01.Leistung_D = leistung_D
            newTarif01.Tp_Position = tp_Position
            newTarif01.Tp_Fr_Proz = tp_Fr_Proz
            newTarif01.Tarif01_MWST = tarif01_MWST
            newTarif01.Tarif01_Subtotal = tarif01_Subtotal
            Return newTarif01
        End Function

#End Region


#Region "Primitive Properties"

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
         DataMember()> _
        Public Property Id As Int32
            Get
                Return _Id
            End Get
            Set(value As Int32)
                ' Only a different value is stored and reported, so setting 12 over 12 raises
                ' nothing. Every other scalar setter in this class reports each write.
                If (_Id <> value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Int32

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property RowVersion As Byte()
            Get
                ' Read through StructuralObject.GetValidValue rather than returning _RowVersion
                ' directly; the setter stores the array reference it is given.
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Erfassungscode As String
            Get
                Return _Erfassungscode
            End Get
            Set(value As String)
                ' The setters for the non-nullable strings do no check for Nothing;
                ' IsNullable:=False appears only in the attribute.
                ReportPropertyChanging("Erfassungscode")
                _Erfassungscode = value
                ReportPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private _Erfassungscode As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tarifcode As String
            Get
                Return _Tarifcode
            End Get
            Set(value As String)
                ' Erfassungscode and Tarifcode are separate required strings; this class enforces
                ' no format or uniqueness on either.
                ReportPropertyChanging("Tarifcode")
                _Tarifcode = value
                ReportPropertyChanged("Tarifcode")
            End Set
        End Property
        Private _Tarifcode As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Leistung_D As String
            Get
                Return _Leistung_D
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_D")
                _Leistung_D = value
                ReportPropertyChanged("Leistung_D")
            End Set
        End Property
        Private _Leistung_D As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Leistung_F As String
            Get
                Return _Leistung_F
            End Get
            Set(value As String)
                ' Leistung_F, _I and _E are nullable and are not set by CreateTarif01.
                ReportPropertyChanging("Leistung_F")
                _Leistung_F = value
                ReportPropertyChanged("Leistung_F")
            End Set
        End Property
        Private _Leistung_F As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Leistung_I As String
            Get
                Return _Leistung_I
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_I")
                _Leistung_I = value
                ReportPropertyChanged("Leistung_I")
            End Set
        End Property
        Private _Leistung_I As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Leistung_E As String
            Get
                Return _Leistung_E
            End Get
            Set(value As String)
                ReportPropertyChanging("Leistung_E")
                _Leistung_E = value
                ReportPropertyChanged("Leistung_E")
            End Set
        End Property
        Private _Leistung_E As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tp_Position As String
            Get
                Return _Tp_Position
            End Get
            Set(value As String)
                ' Tp_Position is held as a String and, like the other required strings, is passed
                ' to the factory.
                ReportPropertyChanging("Tp_Position")
                _Tp_Position = value
                ReportPropertyChanged("Tp_Position")
            End Set
        End Property
        Private _Tp_Position As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tp_Fr_Proz As Decimal
            Get
                Return _Tp_Fr_Proz
            End Get
            Set(value As Decimal)
                ' The Decimal is stored as given; the setter applies no range check or rounding.
                ReportPropertyChanging("Tp_Fr_Proz")
                _Tp_Fr_Proz = value
                ReportPropertyChanged("Tp_Fr_Proz")
            End Set
        End Property
        Private _Tp_Fr_Proz As Decimal

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tarif01_MWST As Int32
            Get
                Return _Tarif01_MWST
            End Get
            Set(value As Int32)
                ' The order matters. The scalar change is reported first, which through
                ' OnPropertyChanged tells the host about Tarif01_MWST, and then
                ' OnTarif01_MWSTChanged raises MWST. With a host present, setting 5 over 3 gives
                ' the host two notifications, Tarif01_MWST and then MWST. Setting 3 over 3 gives
                ' the same two, since this setter has no equality check.
                ReportPropertyChanging("Tarif01_MWST")
                _Tarif01_MWST = value
                ReportPropertyChanged("Tarif01_MWST")
                OnTarif01_MWSTChanged()
            End Set
        End Property
        Private _Tarif01_MWST As Int32

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tarif01_Subtotal As Int32
            Get
                Return _Tarif01_Subtotal
            End Get
            Set(value As Int32)
                ' Follows the same order as Tarif01_MWST: the host hears Tarif01_Subtotal, then
                ' Subtotal, on every write.
                ReportPropertyChanging("Tarif01_Subtotal")
                _Tarif01_Subtotal = value
                ReportPropertyChanged("Tarif01_Subtotal")
                OnTarif01_SubtotalChanged()
            End Set
        End Property
        Private _Tarif01_Subtotal As Int32

#End Region

#Region "Navigation Properties"

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Tarif01_MWST", "MWST"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property MWST As MWST
            Get
                ' Returns the Value of the EntityReference for the MWST role of Tarif01_MWST, so
                ' the result is Nothing when the reference holds no entity.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Tarif01_MWST", "MWST").Value
            End Get
            Set(value As MWST)
                ' Assigns the reference's Value, so Nothing clears the link; unlike MWSTReference,
                ' this setter does not skip Nothing. It makes no host call itself; the interface
                ' setter further down adds one.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Tarif01_MWST", "MWST").Value = value
            End Set
        End Property
        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <BrowsableAttribute(False), _
         DataMemberAttribute()> _
        Public Property MWSTReference As EntityReference(Of MWST)
            Get
                ' Returns the EntityReference itself, for callers that need the reference rather
                ' than its Value. BrowsableAttribute(False) keeps it out of property browsers.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MWST)("LightSwitchApplication.Tarif01_MWST", "MWST")
            End Get
            Set(value As EntityReference(Of MWST))
                ' Nothing is ignored and the existing reference stays; only a non-null reference
                ' reaches InitializeRelatedReference.
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MWST)("LightSwitchApplication.Tarif01_MWST", "MWST", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Tarif01_Subtotal", "Subtotal"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property Subtotal As Subtotal
            Get
                ' Reads the Subtotal end of Tarif01_Subtotal. The Subtotal entity lists this
                ' object in its Tarif01Collection under the same relationship name.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Tarif01_Subtotal", "Subtotal").Value
            End Get
            Set(value As Subtotal)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Tarif01_Subtotal", "Subtotal").Value = value
            End Set
        End Property
        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <BrowsableAttribute(False), _
         DataMemberAttribute()> _
        Public Property SubtotalReference As EntityReference(Of Subtotal)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Subtotal)("LightSwitchApplication.Tarif01_Subtotal", "Subtotal")
            End Get
            Set(value As EntityReference(Of Subtotal))
                ' Nothing is skipped here as well, so assigning Nothing to SubtotalReference
                ' leaves the link in place, whereas assigning Nothing to Subtotal clears it.
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Subtotal)("LightSwitchApplication.Tarif01_Subtotal", "Subtotal", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "TarifChild01_Tarif01", "TarifChild01"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property TarifChild01Collection As EntityCollection(Of TarifChild01)
            Get
                ' The collection of TarifChild01 entities related through TarifChild01_Tarif01; as
                ' with the references, assigning Nothing is ignored.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TarifChild01)("LightSwitchApplication.TarifChild01_Tarif01", "TarifChild01")
            End Get
            Set(value As EntityCollection(Of TarifChild01))
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TarifChild01)("LightSwitchApplication.TarifChild01_Tarif01", "TarifChild01", value)
                End If
            End Set
        End Property

#End Region

#Region "IImplementation Members"
        ''' <summary>
        ''' Private explicit interface members forward to the public properties, so writes through
        ''' the interface take the same setters and change reporting.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As System.Int32)
                Id = value
            End Set
        End Property

        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As System.Byte())
                RowVersion = value
            End Set
        End Property

        Private Property IImplementation_Erfassungscode As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Erfassungscode
            End Get
            Set(ByVal value As System.String)
                Erfassungscode = value
            End Set
        End Property

        Private Property IImplementation_Tarifcode As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tarifcode
            Get
                Return Tarifcode
            End Get
            Set(ByVal value As System.String)
                Tarifcode = value
            End Set
        End Property

        Private Property IImplementation_Leistung_D As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_D
            Get
                Return Leistung_D
            End Get
            Set(ByVal value As System.String)
                Leistung_D = value
            End Set
        End Property

        Private Property IImplementation_Leistung_F As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_F
            Get
                Return Leistung_F
            End Get
            Set(ByVal value As System.String)
                Leistung_F = value
            End Set
        End Property

        Private Property IImplementation_Leistung_I As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_I
            Get
                Return Leistung_I
            End Get
            Set(ByVal value As System.String)
                Leistung_I = value
            End Set
        End Property

        Private Property IImplementation_Leistung_E As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Leistung_E
            Get
                Return Leistung_E
            End Get
            Set(ByVal value As System.String)
                Leistung_E = value
            End Set
        End Property

        Private Property IImplementation_Tp_Position As String Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tp_Position
            Get
                Return Tp_Position
            End Get
            Set(ByVal value As System.String)
                Tp_Position = value
            End Set
        End Property

        Private Property IImplementation_Tp_Fr_Proz As Decimal Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Tp_Fr_Proz
            Get
                Return Tp_Fr_Proz
            End Get
            Set(ByVal value As System.Decimal)
                Tp_Fr_Proz = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the MWST entity typed as IEntityImplementation. The setter casts with
        ''' CType, so a value that is neither an MWST nor Nothing fails with InvalidCastException
        ''' before anything is assigned, and Nothing clears the link. It then raises MWST on the
        ''' host itself, because the public MWST setter does not.
        ''' </summary>
        Private Property IImplementation_MWST As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.MWST
            Get
                Return Me.MWST
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.MWST = CType(value, MWST)
                If (Not (Me.__host Is Nothing)) Then
                    Me.__host.RaisePropertyChanged("MWST")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Same pattern for Subtotal: cast, assign through the navigation property, then notify the
        ''' host under the name Subtotal.
        ''' </summary>
        Private Property IImplementation_Subtotal As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.Subtotal
            Get
                Return Me.Subtotal
            End Get
            Set(ByVal value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                Me.Subtotal = CType(value, Subtotal)
                If (Not (Me.__host Is Nothing)) Then
                    Me.__host.RaisePropertyChanged("Subtotal")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read-only on the interface and exposed as non-generic IEnumerable.
        ''' </summary>
        Private ReadOnly Property IImplementation_TarifChild01Collection As System.Collections.IEnumerable Implements LightSwitchApplication.Tarif01.DetailsClass.IImplementation.TarifChild01Collection
            Get
                Return TarifChild01Collection
            End Get
        End Property

#End Region

        ''' <summary>
        ''' Called last in the Tarif01_MWST setter, so listeners of the MWST navigation property are
        ''' told the link may have changed once the scalar moves. It does nothing before Initialize.
        ''' </summary>
        Private Sub OnTarif01_MWSTChanged()
            If (Not (Me.__host Is Nothing)) Then
                Me.__host.RaisePropertyChanged("MWST")
            End If
        End Sub

        ''' <summary>
        ''' Counterpart for Tarif01_Subtotal, raising Subtotal on the host.
        ''' </summary>
        Private Sub OnTarif01_SubtotalChanged()
            If (Not (Me.__host Is Nothing)) Then
                Me.__host.RaisePropertyChanged("Subtotal")
            End If
        End Sub

#Region "IEntityImplementation Members"
        Private ReadOnly Property EntityImplementationHost As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host, and calling it again replaces the host. Until the first call, every
        ''' host notification in this class is skipped by its Nothing check.
        ''' </summary>
        Private Sub EntityImplementationInitialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub

        ''' <summary>
        ''' The base notification comes first, then the same name goes to the host if one is set.
        ''' ReportPropertyChanged in the setters leads here, and this is the first of the two
        ''' notifications that a link scalar produces.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If (Not (Me.__host Is Nothing)) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

        ''' <summary>
        ''' Read by Host, OnPropertyChanged, the two On…Changed helpers and the MWST and Subtotal
        ''' interface setters, each of which checks it for Nothing first.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost
    End Class
End Namespace
