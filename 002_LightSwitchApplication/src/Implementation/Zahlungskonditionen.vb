' Holds one record of an entity set keyed by Id for a data-service client: an integer key, a
' byte-array row version, the Bezeichnung string, the Tage integer and a collection of related
' ReOffKopf records. Each primitive setter compares the old and new values and acts only on a real
' change. It stores the value, calls the base-class ___OnPropertyChanged through an OnXxxChanged
' helper, then raises this class's PropertyChanged event. The private IImplementation properties
' forward to the public ones, so callers using the interface get the same checks and
' notifications. The ReOffKopf collection is reached through an EntityRefCollection wrapper that
' is created on first use and selects records whose ReOffKopf_Zahlungskonditionen equals this Id.
Option Strict Off
Imports System
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Collections.Generic
Imports System.Runtime.Serialization
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.ClientGenerated.Implementation
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Threading
Imports Microsoft.LightSwitch.Framework.Client

Namespace Implementation

    '''<summary>
    ''' No documentation available.
    '''</summary>
    <DataServiceKey("Id")>
    <EntitySet("ZahlungskonditionenSet")>
    <DataContract([Namespace] := "http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Public Class Zahlungskonditionen
        Inherits EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged
        Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation

#Region "Constructors"

        '''<summary>
        ''' Initializes a new instance of the <see cref="Zahlungskonditionen"/> class.
        ''' </summary>
        Public Sub New()
            ' After construction, Id and Tage are 0, RowVersion and Bezeichnung are Nothing, and
            ' the ReOffKopf collection field already holds an empty collection from its
            ' initializer.
            MyBase.New()
        End Sub

#End Region

#Region "Methods"

        '''<summary>
        ''' Create a new Zahlungskonditionen object.
        ''' </summary>
        '''<param name="ID">Initial value of the Id property.</param>
        '''<param name="rowVersion">Initial value of the RowVersion property.</param>
        '''<param name="bezeichnung">Initial value of the Bezeichnung property.</param>
        '''<param name="tage">Initial value of the Tage property.</param>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Shared Function CreateZahlungskonditionen(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal bezeichnung As String, ByVal tage As Integer) As Zahlungskonditionen
            ' The values go through the public setters, so only those that differ from the
            ' constructor defaults raise notifications; for example, ID 0 and tage 0 raise
            ' nothing, while ID 7 raises the Id notifications once.
            Dim result As New Zahlungskonditionen()
            result.Id = ID
            result.RowVersion = rowVersion
            result.Bezeichnung = bezeichnung
            result.Tage = tage
            Return result
        End Function

#Region "Primitive Properties"

        '''<summary>
        ''' There are no comments for Property Id in the schema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Object.Equals compares the boxed integers by value, so assigning 5 when Id is
                ' already 5 stores nothing and fires no event.
                If (Not Object.Equals(Me.Id, value)) Then
                    _Id = value
                    ' The base-class notification runs before the PropertyChanged event, and both
                    ' run after the field already holds the new value.
                    Me.OnIdChanged()
                    Me.OnPropertyChanged("Id")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Id As Integer
        Private Sub OnIdChanged()
            ' This code gets executed when the property is changed.
            Me.___OnPropertyChanged("Id")
        End Sub

        '''<summary>
        ''' There are no comments for Property RowVersion in the schema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property RowVersion As Byte()
            Get
                ' A Nothing field is returned as Nothing. Otherwise the caller gets a copy, so
                ' changing the returned array's bytes does not alter the stored row version.
                If _RowVersion Is Nothing Then
                    Return Nothing
                Else
                    Return CType(_RowVersion.Clone, Byte())
                End If
            End Get
            Set(value As Byte())
                ' The comparison is element by element, so a different array with the same bytes
                ' counts as unchanged, and Nothing compared with Nothing is equal. The left side
                ' is the copy produced by the getter.
                If (Not StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value)) Then
                    ' The setter keeps the passed array itself rather than a copy.
                    _RowVersion = value
                    Me.OnRowVersionChanged()
                    Me.OnPropertyChanged("RowVersion")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _RowVersion As Byte()
        Private Sub OnRowVersionChanged()
            ' This code gets executed when the property is changed.
            Me.___OnPropertyChanged("RowVersion")
        End Sub

        '''<summary>
        ''' There are no comments for Property Bezeichnung in the schema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Bezeichnung As String
            Get
                Return _Bezeichnung
            End Get
            Set(value As String)
                ' String comparison is by content and case-sensitive, so assigning an equal string
                ' held in a different instance does nothing.
                If (Not Object.Equals(Me.Bezeichnung, value)) Then
                    _Bezeichnung = value
                    Me.OnBezeichnungChanged()
                    Me.OnPropertyChanged("Bezeichnung")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Bezeichnung As String
        Private Sub OnBezeichnungChanged()
            ' This code gets executed when the property is changed.
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub

        '''<summary>
        ''' There are no comments for Property Tage in the schema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property Tage As Integer
            Get
                Return _Tage
            End Get
            Set(value As Integer)
                ' Same value check as Id: re-assigning the current number of days fires no
                ' notification.
                If (Not Object.Equals(Me.Tage, value)) Then
                    _Tage = value
                    Me.OnTageChanged()
                    Me.OnPropertyChanged("Tage")
                End If
            End Set
        End Property
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _Tage As Integer
        Private Sub OnTageChanged()
            ' This code gets executed when the property is changed.
            Me.___OnPropertyChanged("Tage")
        End Sub

#End Region

#Region "Navigation Properties"

        '''<summary>
        ''' There are no comments for Property ReOffKopfCollection in the schema.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Property ReOffKopfCollection As DataServiceCollection(Of ReOffKopf)
            Get
                ' Reading the wrapper creates it on first access. EnsureValueInitialized then runs
                ' before the backing field is returned, so every read goes through the relation
                ' logic.
                Me.__ReOffKopfCollection.EnsureValueInitialized()
                Return _ReOffKopfCollection
            End Get
            Set(value As DataServiceCollection(Of ReOffKopf))
                ' Unlike the primitive setters, this one has no equality check and skips the
                ' base-class notification. Every assignment raises PropertyChanged, even when it
                ' reassigns the same collection.
                _ReOffKopfCollection = value
                Me.OnPropertyChanged("ReOffKopfCollection")
            End Set
        End Property
        ''' <summary>
        ''' The starting collection is empty and uses TrackingMode.None, so the collection itself
        ''' does not track changes made to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Private _ReOffKopfCollection As DataServiceCollection(Of ReOffKopf) = New DataServiceCollection(Of ReOffKopf)(Nothing, TrackingMode.None)

#End Region

#End Region

#Region "INotifyPropertyChanged Members"

        '''<summary>
        ''' The PropertyChanged event is used to notify the client that a property value has changed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        '''<summary>
        ''' Raises the PropertyChanged event.
        ''' </summary>
        '''<param name="property">The name of the changed property.</param>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The sender is always this entity. If no handler is attached, RaiseEvent does
            ' nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
        End Sub

#End Region

#Region "IImplementation Members"

        ''' <summary>
        ''' Both directions go through the public Id property, so writes through the interface get
        ''' the same change check and both notifications.
        ''' </summary>
        Private Property LightSwitchApplicationZahlungskonditionen_DetailsClass_IImplementation_Id As Integer Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property

        ''' <summary>
        ''' Reads through the interface also receive a copy of the bytes, and writes use the
        ''' structural comparison of the public setter.
        ''' </summary>
        Private Property LightSwitchApplicationZahlungskonditionen_DetailsClass_IImplementation_RowVersion As Byte() Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property

        Private Property LightSwitchApplicationZahlungskonditionen_DetailsClass_IImplementation_Bezeichnung As String Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(value As String)
                Me.Bezeichnung = value
            End Set
        End Property

        Private Property LightSwitchApplicationZahlungskonditionen_DetailsClass_IImplementation_Tage As Integer Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.Tage
            Get
                Return Me.Tage
            End Get
            Set(value As Integer)
                Me.Tage = value
            End Set
        End Property

        ''' <summary>
        ''' The collection is exposed read-only as a plain IEnumerable. Each read passes through the
        ''' public getter and therefore through the wrapper's initialization.
        ''' </summary>
        Private ReadOnly Property LightSwitchApplicationZahlungskonditionen_DetailsClass_IImplementation_ReOffKopfCollection As System.Collections.IEnumerable Implements Global.LightSwitchApplication.Zahlungskonditionen.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return Me.ReOffKopfCollection
            End Get
        End Property

#End Region

#Region "Relations"

        '''<summary>
        ''' Gets the ReOffKopfCollection object.
        ''' </summary>
        Friend ReadOnly Property __ReOffKopfCollection As EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffKopf)
            Get
                ' The wrapper is built once and reused. The accessor lambda reads the backing
                ' field at call time, so a collection assigned later through the setter is the one
                ' it sees. The predicate also reads Me.Id at call time: with Id 7, only records
                ' whose ReOffKopf_Zahlungskonditionen equals 7 match, and changing Id changes
                ' which records match. Under Object.Equals, a Nothing value on the record never
                ' matches.
                If ___ReOffKopfCollection Is Nothing Then ___ReOffKopfCollection = New EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffKopf)(Me, "ReOffKopfCollection", Function() Me._ReOffKopfCollection, Function(r) Object.Equals(r.ReOffKopf_Zahlungskonditionen, Me.Id))
                Return ___ReOffKopfCollection
            End Get
        End Property
        ''' <summary>
        ''' Stays Nothing until __ReOffKopfCollection is first read, which the public
        ''' ReOffKopfCollection getter does on every access.
        ''' </summary>
        Private ___ReOffKopfCollection As EntityRefCollection(Of Global.LightSwitchApplication.Implementation.ReOffKopf)

#End Region

    End Class

End Namespace
