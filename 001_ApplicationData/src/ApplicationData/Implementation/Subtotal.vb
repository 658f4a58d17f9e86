' Defines the Subtotal entity for the Entity Framework object layer and connects it to LightSwitch
' through the DetailsClass.IImplementation interface. Scalar properties keep their values in
' private fields and wrap each write in ReportPropertyChanging and ReportPropertyChanged.
' Navigation properties keep no fields of their own; they ask the RelationshipManager for a
' relationship name and role each time they are read. The private interface members forward to the
' public properties, so a write through the interface runs the same setter. Change notifications
' reach the LightSwitch host only after Initialize has stored it in __host, and they travel
' through the OnPropertyChanged override.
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
     EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Subtotal"), _
     GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCode()> _
    Public Class Subtotal
        Inherits EntityObject
        Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation

        ''' <summary>
        ''' Leaves every field at its default: Id is 0, and RowVersion and all four strings are
        ''' Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
        End Sub

#Region "Factory Method"

        '''<summary>
        ''' Create a new Subtotal object.
        '''</summary>
        '''<param name="id">Initial value for the Id property.</param>
        '''<param name="rowVersion">Initial value for the RowVersion property.</param>
        '''<param name="bezeichnung_D">Initial value for the Bezeichnung_D property.</param>
        Public Shared Function CreateSubtotal(id As Int32, rowVersion As Byte(), bezeichnung_D As String) As Subtotal
            ' Fills only the three properties marked IsNullable:=False; Bezeichnung_F, _I and _E
            ' stay Nothing. Each assignment runs the normal setter, so while no host is set only
            ' the EntityObject's own change reporting takes place. With id 0 the Id setter finds
            ' no difference from the default 0 and reports nothing, while RowVersion and
            ' Bezeichnung_D are reported even when Nothing is passed.
            Dim newSubtotal As New Subtotal()
            newSubtotal.Id = id
            newSubtotal.RowVersion = rowVersion
            newSubtotal.Bezeichnung_D = bezeichnung_D
            Return newSubtotal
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
                ' Only a value that differs is stored and reported. For example, setting 7 when
                ' _Id is already 7 raises neither ReportPropertyChanging nor
                ' ReportPropertyChanged. The other scalar setters in this class have no such check
                ' and report every assignment.
                If (_Id <> value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backing field for the key property; within this class it is written only by the Id
        ''' setter, which the factory and the interface member both call.
        ''' </summary>
        Private _Id As Int32

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property RowVersion As Byte()
            Get
                ' Reads go through StructuralObject.GetValidValue rather than returning
                ' _RowVersion directly, while the setter stores the array reference it is given.
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ' Unlike Id, assigning an equal or even the same array still reports Changing and
                ' Changed.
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
        Public Property Bezeichnung_D As String
            Get
                Return _Bezeichnung_D
            End Get
            Set(value As String)
                ' The setter does no check for Nothing; IsNullable:=False is stated only in the
                ' attribute, and the factory passes on whatever it receives.
                ReportPropertyChanging("Bezeichnung_D")
                _Bezeichnung_D = value
                ReportPropertyChanged("Bezeichnung_D")
            End Set
        End Property
        Private _Bezeichnung_D As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Bezeichnung_F As String
            Get
                Return _Bezeichnung_F
            End Get
            Set(value As String)
                ' Bezeichnung_F, _I and _E follow one pattern: nullable in the attribute, not set
                ' by CreateSubtotal, and reported on every write even when the value is unchanged.
                ReportPropertyChanging("Bezeichnung_F")
                _Bezeichnung_F = value
                ReportPropertyChanged("Bezeichnung_F")
            End Set
        End Property
        Private _Bezeichnung_F As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Bezeichnung_I As String
            Get
                Return _Bezeichnung_I
            End Get
            Set(value As String)
                ReportPropertyChanging("Bezeichnung_I")
                _Bezeichnung_I = value
                ReportPropertyChanged("Bezeichnung_I")
            End Set
        End Property
        Private _Bezeichnung_I As String

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Bezeichnung_E As String
            Get
                Return _Bezeichnung_E
            End Get
            Set(value As String)
                ReportPropertyChanging("Bezeichnung_E")
                _Bezeichnung_E = value
                ReportPropertyChanged("Bezeichnung_E")
            End Set
        End Property
        Private _Bezeichnung_E As String

#End Region

#Region "Navigation Properties"

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "TarifSetItem_Subtotal", "TarifSetItem"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property TarifSetItem As EntityCollection(Of TarifSetItem)
            Get
                ' Each read asks the RelationshipManager for the collection of the TarifSetItem
                ' role in TarifSetItem_Subtotal. The relationship and role strings here must stay
                ' the same as those in the EdmRelationshipNavigationProperty attribute above.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TarifSetItem)("LightSwitchApplication.TarifSetItem_Subtotal", "TarifSetItem")
            End Get
            Set(value As EntityCollection(Of TarifSetItem))
                ' Nothing is ignored, so assigning Nothing leaves the current related collection
                ' in place; only a non-null collection is passed to InitializeRelatedCollection.
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TarifSetItem)("LightSwitchApplication.TarifSetItem_Subtotal", "TarifSetItem", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor_Subtotal", "Labor"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property Labor01 As EntityCollection(Of Labor)
            Get
                ' The property is named Labor01 but returns the Labor role of Labor_Subtotal.
                ' Labor01 entities are reached through Labor01Collection below, which uses the
                ' separate Labor01_Subtotal relationship.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Labor)("LightSwitchApplication.Labor_Subtotal", "Labor")
            End Get
            Set(value As EntityCollection(Of Labor))
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Labor)("LightSwitchApplication.Labor_Subtotal", "Labor", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Labor01_Subtotal", "Labor01"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property Labor01Collection As EntityCollection(Of Labor01)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Labor01)("LightSwitchApplication.Labor01_Subtotal", "Labor01")
            End Get
            Set(value As EntityCollection(Of Labor01))
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Labor01)("LightSwitchApplication.Labor01_Subtotal", "Labor01", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "Tarif01_Subtotal", "Tarif01"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property Tarif01Collection As EntityCollection(Of Tarif01)
            Get
                ' Tarif01Collection is the many side of Tarif01_Subtotal. Each Tarif01 points back
                ' to this entity through its Subtotal and SubtotalReference properties, which use
                ' the same relationship name with the Subtotal role.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Tarif01)("LightSwitchApplication.Tarif01_Subtotal", "Tarif01")
            End Get
            Set(value As EntityCollection(Of Tarif01))
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Tarif01)("LightSwitchApplication.Tarif01_Subtotal", "Tarif01", value)
                End If
            End Set
        End Property

        '''<summary>
        ''' No Metadata Documentation available.
        '''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ReOffPos_Subtotal", "ReOffPos"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ReOffPosCollection As EntityCollection(Of ReOffPos)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_Subtotal", "ReOffPos")
            End Get
            Set(value As EntityCollection(Of ReOffPos))
                If (Not value Is Nothing) Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ReOffPos)("LightSwitchApplication.ReOffPos_Subtotal", "ReOffPos", value)
                End If
            End Set
        End Property

#End Region

#Region "IImplementation Members"
        ''' <summary>
        ''' Explicit private implementations of DetailsClass.IImplementation. Each one forwards to
        ''' the public property, so a write through the interface still gets the Id equality check
        ''' and the change reporting.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As System.Int32)
                Id = value
            End Set
        End Property

        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As System.Byte())
                RowVersion = value
            End Set
        End Property

        Private Property IImplementation_Bezeichnung_D As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_D
            Get
                Return Bezeichnung_D
            End Get
            Set(ByVal value As System.String)
                Bezeichnung_D = value
            End Set
        End Property

        Private Property IImplementation_Bezeichnung_F As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_F
            Get
                Return Bezeichnung_F
            End Get
            Set(ByVal value As System.String)
                Bezeichnung_F = value
            End Set
        End Property

        Private Property IImplementation_Bezeichnung_I As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_I
            Get
                Return Bezeichnung_I
            End Get
            Set(ByVal value As System.String)
                Bezeichnung_I = value
            End Set
        End Property

        Private Property IImplementation_Bezeichnung_E As String Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Bezeichnung_E
            Get
                Return Bezeichnung_E
            End Get
            Set(ByVal value As System.String)
                Bezeichnung_E = value
            End Set
        End Property

        ''' <summary>
        ''' The interface exposes collections as read-only, non-generic IEnumerable. The interface
        ''' cannot replace them; only the public setters can.
        ''' </summary>
        Private ReadOnly Property IImplementation_TarifSetItem As System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.TarifSetItem
            Get
                Return Me.TarifSetItem
            End Get
        End Property

        Private ReadOnly Property IImplementation_Labor01 As System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Labor01
            Get
                ' Returns the Labor collection, matching the public property of the same name.
                Return Me.Labor01
            End Get
        End Property

        Private ReadOnly Property IImplementation_Labor01Collection As System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Labor01Collection
            Get
                Return Labor01Collection
            End Get
        End Property

        Private ReadOnly Property IImplementation_Tarif01Collection As System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.Tarif01Collection
            Get
                Return Tarif01Collection
            End Get
        End Property

        Private ReadOnly Property IImplementation_ReOffPosCollection As System.Collections.IEnumerable Implements LightSwitchApplication.Subtotal.DetailsClass.IImplementation.ReOffPosCollection
            Get
                Return ReOffPosCollection
            End Get
        End Property

#End Region

#Region "IEntityImplementation Members"
        Private ReadOnly Property EntityImplementationHost As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                ' Stays Nothing until EntityImplementationInitialize has run.
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host that later receives property-change notifications. Calling it again
        ''' replaces the previous host, and passing Nothing stops forwarding.
        ''' </summary>
        Private Sub EntityImplementationInitialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub

        ''' <summary>
        ''' Runs the EntityObject notification first, then forwards the same property name to the
        ''' host when one is set. Scalar setters arrive here through ReportPropertyChanged, so
        ''' before Initialize only the base notification happens.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If (Not (Me.__host Is Nothing)) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

        ''' <summary>
        ''' Shared by Host, Initialize and OnPropertyChanged; it is the only link this entity keeps
        ''' to its LightSwitch host.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost
    End Class
End Namespace
