' Client-side entity classes for two data-service entity sets: Parameter rows in ParameterSet and
' TarifBlock rows in TarifBlockSet, both keyed by Id and serialized as data contracts. Every
' scalar property follows one path. The setter returns early when the new value equals the current
' one. Otherwise it stores the value, calls a private On...Changed hook that passes the property
' name to the inherited ___OnPropertyChanged, and then raises
' INotifyPropertyChanged.PropertyChanged. The private IImplementation_ properties route the
' DetailsClass interfaces through those same public properties, and TarifBlock also reaches its
' TarifBlockDetail children through a lazily built EntityRefCollection wrapper keyed on the
' block's Id.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports Microsoft.LightSwitch.ClientGenerated.Implementation
Imports Microsoft.LightSwitch.Model

Namespace Implementation
#Region "Entity Classes"
    
    ''' <summary>
    ''' These attributes tell the data-service client that Id is the entity key and ParameterSet the
    ''' entity set. They also fix the data-contract namespace used when serializing, and let the
    ''' debugger step over this class as non-user code.
    ''' </summary>
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    <Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>  _
    <Global.System.Data.Services.Common.EntitySetAttribute("ParameterSet")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class Parameter
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.Parameter.DetailsClass.IImplementation
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' Reached only through RowVersion, whose getter hands out a clone of this array rather
        ''' than the array itself.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Code As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Wert As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Beschreibung As String
        
        ''' <summary>
        ''' Builds an instance by assigning through the public setters rather than the fields. Each
        ''' argument therefore passes the usual equality check, and any non-default value reaches
        ''' its change hook and the event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateParameter(ByVal ID As Integer,  _
                    ByVal rowVersion As Byte(),  _
                    ByVal code As String,  _
                    ByVal wert As String,  _
                    ByVal bezeichnung As String) As Parameter
            
            ' A fresh instance holds Id 0 and Nothing in every other field, and the setters'
            ' equality checks compare against those values.
            Dim newParameter As New Parameter()
            ' Example: CreateParameter(0, ...) leaves Id untouched and runs no hook for it,
            ' because 0 already equals the field's default. Beschreibung is not an argument and
            ' stays Nothing.
            newParameter.Id = ID
            newParameter.RowVersion = rowVersion
            newParameter.Code = code
            newParameter.Wert = wert
            newParameter.Bezeichnung = bezeichnung
            Return newParameter
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Object.Equals boxes both Integers and compares their values, so assigning the
                ' same number again, such as 5 over 5, returns before any hook or event runs.
                If (Object.Equals(Me.Id, value) = true) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        ''' <summary>
        ''' Runs before the public event is raised, so the base class hears about each change before
        ''' PropertyChanged subscribers do.
        ''' </summary>
        Private Sub OnIdChanged
            Me.___OnPropertyChanged("Id")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' The getter returns a copy of the stored bytes, so a caller who edits the
                ' returned array does not alter the entity's value and triggers no notification.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                End If
                Return Nothing
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If (StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = true) Then
                    ' When both the stored and the new value are Nothing, the comparer reports
                    ' them equal, so clearing an already empty version does nothing.
                    Return
                End If
                ' The setter stores the given array reference as it is; only the getter makes
                ' copies.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        Private Sub OnRowVersionChanged
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Code() As String
            Get
                Return Me._Code
            End Get
            Set
                ' For strings, Object.Equals compares contents and treats two Nothing values as
                ' equal. Writing the same text again, or Nothing over Nothing, therefore skips
                ' both the hook and the event.
                If (Object.Equals(Me.Code, value) = true) Then
                    Return
                End If
                Me._Code = value
                Me.OnCodeChanged
                Me.OnPropertyChanged("Code")
            End Set
        End Property
        Private Sub OnCodeChanged
            Me.___OnPropertyChanged("Code")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Wert() As String
            Get
                Return Me._Wert
            End Get
            Set
                If (Object.Equals(Me.Wert, value) = true) Then
                    Return
                End If
                Me._Wert = value
                Me.OnWertChanged
                Me.OnPropertyChanged("Wert")
            End Set
        End Property
        Private Sub OnWertChanged
            Me.___OnPropertyChanged("Wert")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                If (Object.Equals(Me.Bezeichnung, value) = true) Then
                    Return
                End If
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private Sub OnBezeichnungChanged
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Beschreibung() As String
            Get
                Return Me._Beschreibung
            End Get
            Set
                If (Object.Equals(Me.Beschreibung, value) = true) Then
                    Return
                End If
                Me._Beschreibung = value
                Me.OnBeschreibungChanged
                Me.OnPropertyChanged("Beschreibung")
            End Set
        End Property
        Private Sub OnBeschreibungChanged
            Me.___OnPropertyChanged("Beschreibung")
        End Sub
        
        ''' <summary>
        ''' Raised by OnPropertyChanged after each real change, carrying the property name as a
        ''' string. Those fixed strings must match the property names for INotifyPropertyChanged
        ''' listeners to connect them to the right property.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Overridable, so a derived class can observe or extend every property notification in one
        ''' place. The name passed in becomes the event argument unchanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden field Visual Basic creates for the event. It is
            ' Nothing until someone subscribes, so event arguments are allocated only when a
            ' handler exists.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        ''' <summary>
        ''' Explicit private implementation: callers holding the DetailsClass.IImplementation
        ''' interface reach Id through here. Delegating to the public property keeps the equality
        ''' check and both notifications in force for interface writes.
        ''' </summary>
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property
        
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property IImplementation_Code() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Code
            Get
                Return Me.Code
            End Get
            Set(value As String)
                Me.Code = value
            End Set
        End Property
        
        Private Property IImplementation_Wert() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Wert
            Get
                Return Me.Wert
            End Get
            Set(value As String)
                Me.Wert = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(value As String)
                Me.Bezeichnung = value
            End Set
        End Property
        
        Private Property IImplementation_Beschreibung() As String Implements LightSwitchApplication.Parameter.DetailsClass.IImplementation.Beschreibung
            Get
                Return Me.Beschreibung
            End Get
            Set(value As String)
                Me.Beschreibung = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same attribute set as Parameter, with TarifBlockSet as the entity set name and Id again as
    ''' the key.
    ''' </summary>
    <Global.System.Data.Services.Common.EntitySetAttribute("TarifBlockSet")>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>  _
    Public Class TarifBlock
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.TarifBlock.DetailsClass.IImplementation
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Erfassungscode As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Nr_mde_lbl As Integer
        
        ''' <summary>
        ''' Same pattern as CreateParameter: each argument goes through its setter, so a zero
        ''' nr_mde_lbl, like a zero ID, matches the field default and runs no hook. The detail
        ''' collection is not an argument and starts as the empty collection from its field
        ''' initializer.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateTarifBlock(ByVal ID As Integer,  _
                    ByVal rowVersion As Byte(),  _
                    ByVal erfassungscode As String,  _
                    ByVal bezeichnung As String,  _
                    ByVal nr_mde_lbl As Integer) As TarifBlock
            
            Dim newTarifBlock As New TarifBlock()
            newTarifBlock.Id = ID
            newTarifBlock.RowVersion = rowVersion
            newTarifBlock.Erfassungscode = erfassungscode
            newTarifBlock.Bezeichnung = bezeichnung
            newTarifBlock.Nr_mde_lbl = nr_mde_lbl
            Return newTarifBlock
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                If (Object.Equals(Me.Id, value) = true) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        Private Sub OnIdChanged
            Me.___OnPropertyChanged("Id")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' Same copy-on-read behavior as Parameter.RowVersion, so callers never receive the
                ' stored array itself.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                End If
                Return Nothing
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If (StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) = true) Then
                    Return
                End If
                ' As in Parameter, the given reference is stored directly and only reads are
                ' copied.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        Private Sub OnRowVersionChanged
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Erfassungscode() As String
            Get
                Return Me._Erfassungscode
            End Get
            Set
                If (Object.Equals(Me.Erfassungscode, value) = true) Then
                    Return
                End If
                Me._Erfassungscode = value
                Me.OnErfassungscodeChanged
                Me.OnPropertyChanged("Erfassungscode")
            End Set
        End Property
        Private Sub OnErfassungscodeChanged
            Me.___OnPropertyChanged("Erfassungscode")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                If (Object.Equals(Me.Bezeichnung, value) = true) Then
                    Return
                End If
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private Sub OnBezeichnungChanged
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Nr_mde_lbl() As Integer
            Get
                Return Me._Nr_mde_lbl
            End Get
            Set
                If (Object.Equals(Me.Nr_mde_lbl, value) = true) Then
                    Return
                End If
                Me._Nr_mde_lbl = value
                Me.OnNr_mde_lblChanged
                Me.OnPropertyChanged("Nr_mde_lbl")
            End Set
        End Property
        Private Sub OnNr_mde_lblChanged
            Me.___OnPropertyChanged("Nr_mde_lbl")
        End Sub
        
        ''' <summary>
        ''' Navigation to this block's detail rows. Unlike the scalar properties, the setter
        ''' replaces the backing collection without an equality check and raises only the public
        ''' PropertyChanged event, not the ___OnPropertyChanged hook.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifBlockDetailCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of TarifBlockDetail)
            Get
                ' Reading __TarifBlockDetailCollection first forces the wrapper's lazy creation
                ' and calls its EnsureValueInitialized before the backing field is handed out. The
                ' object returned is the field itself.
                Me.__TarifBlockDetailCollection.EnsureValueInitialized()
                Return Me._TarifBlockDetailCollection
            End Get
            Set
                ' The wrapper reads the field through a lambda rather than holding the earlier
                ' instance, so a collection assigned here is the one the wrapper sees afterward.
                Me._TarifBlockDetailCollection = value
                Me.OnPropertyChanged("TarifBlockDetailCollection")
            End Set
        End Property
        ''' <summary>
        ''' Starts as an empty DataServiceCollection with no data-service context and
        ''' TrackingMode.None, so the collection itself does not track item changes for any context.
        ''' Replacing it goes through the setter above.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifBlockDetailCollection As Global.System.Data.Services.Client.DataServiceCollection(Of TarifBlockDetail) = New Global.System.Data.Services.Client.DataServiceCollection(Of TarifBlockDetail)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        Private Property IImplementation_Id() As Integer Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(value As Integer)
                Me.Id = value
            End Set
        End Property
        
        Private Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(value As Byte())
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property IImplementation_Erfassungscode() As String Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Erfassungscode
            Get
                Return Me.Erfassungscode
            End Get
            Set(value As String)
                Me.Erfassungscode = value
            End Set
        End Property
        
        Private Property IImplementation_Bezeichnung() As String Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set(value As String)
                Me.Bezeichnung = value
            End Set
        End Property
        
        Private Property IImplementation_Nr_mde_lbl() As Integer Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.Nr_mde_lbl
            Get
                Return Me.Nr_mde_lbl
            End Get
            Set(value As Integer)
                Me.Nr_mde_lbl = value
            End Set
        End Property
        
        ''' <summary>
        ''' Exposed to the interface only as a read-only IEnumerable, so interface callers can
        ''' enumerate the details but cannot replace the collection. The read goes through the
        ''' public getter and so triggers the same wrapper initialization.
        ''' </summary>
        Private ReadOnly Property IImplementation_TarifBlockDetailCollection() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.TarifBlock.DetailsClass.IImplementation.TarifBlockDetailCollection
            Get
                Return Me.TarifBlockDetailCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Creates the EntityRefCollection on first access and caches it in the field below, so
        ''' every later call returns that same wrapper.
        ''' </summary>
        Friend ReadOnly Property __TarifBlockDetailCollection() As EntityRefCollection(Of TarifBlockDetail)
            Get
                If (Me.___TarifBlockDetailCollection Is Nothing) Then
                    ' The wrapper receives this entity, the navigation property's name, a getter
                    ' for the backing field, and a predicate. The predicate reads Me.Id each time
                    ' it runs: with Id 7, a detail whose TarifBlockDetail_TarifBlock holds 7
                    ' matches and one holding 8 does not. Object.Equals compares the boxed values,
                    ' so boxed values of different numeric types do not match even when they are
                    ' numerically equal.
                    Me.___TarifBlockDetailCollection = New EntityRefCollection(Of TarifBlockDetail)(Me, "TarifBlockDetailCollection", Function() Me._TarifBlockDetailCollection, Function(e As TarifBlockDetail) Object.Equals(e.TarifBlockDetail_TarifBlock, Me.Id))
                End If
                Return Me.___TarifBlockDetailCollection
            End Get
        End Property
        ''' <summary>
        ''' Cache for the wrapper; it is Nothing until __TarifBlockDetailCollection first runs and
        ''' is never reset in this class.
        ''' </summary>
        Private ___TarifBlockDetailCollection As EntityRefCollection(Of TarifBlockDetail)
        
    End Class
#End Region
    
End Namespace
