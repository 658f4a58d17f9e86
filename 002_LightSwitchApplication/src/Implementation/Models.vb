Option Strict Off
Option Explicit On

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Client
Imports Microsoft.LightSwitch.Client.Internal
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Client
Imports Microsoft.LightSwitch.Framework.Client
Imports System.ComponentModel
Imports System.Runtime.Serialization

#Region "Entity Classes"

Namespace Implementation

    ''' <summary>
    ''' Serialized as a data contract and keyed by Id for the data service; every change to its
    ''' state, including the ModusTarif reference, is reported through both notification paths
    ''' described by the setters below.
    ''' </summary>
    <System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.Data.Services.Common.EntitySetAttribute("ModusTarifChildSet"),  _
     System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class ModusTarifChild
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, Global.LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation
    
        #Region "Simple Properties"
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' Holds whatever array was last assigned; the RowVersion getter only ever hands out clones
        ''' of it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tp_Wert As Decimal
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Gueltig_ab As Date
        
        ''' <summary>
        ''' Integer foreign key to the parent ModusTarif; the EntityRef predicate compares a
        ''' parent's Id with it, and the reference setter writes 0 here when the parent is cleared
        ''' while a host is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModusTarifChild_ModusTarif As Integer
        
        #End Region
        
        #Region "Complex Properties"
    
        ''' <summary>
        ''' Backing field for the parent reference; besides the public setter, the EntityRef writes
        ''' it directly through the setter lambda given in __ModusTarif, so readers should use
        ''' ModusTarif to let the EntityRef initialize first.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModusTarif As ModusTarif
        
        ''' <summary>
        ''' Created on first access by __ModusTarif and Nothing until then.
        ''' </summary>
        Private ___ModusTarif As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusTarif)
        
        #End Region
        
        #Region "Property Accessors"
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                ' Object.Equals boxes both integers and compares their values, so assigning the
                ' current Id returns at once and raises nothing; e.g. setting 0 on a new instance
                ' does nothing.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                ' The base-side notification through OnIdChanged always runs before the
                ' PropertyChanged event for this class's own listeners.
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Me._RowVersion IsNot Nothing) Then
                    ' Returns a copy, so a caller editing the returned array cannot alter the
                    ' stored version.
                    Return CType(Me._RowVersion.Clone(), Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As Byte())
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                ' Stores the reference passed in, not a copy, so later edits to that array by the
                ' caller reach the stored version without raising any change.
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tp_Wert() As Decimal
            Get
                Return Me._Tp_Wert
            End Get
            Set(ByVal value As Decimal)
                ' Decimal equality is by numeric value, so 1.0 and 1.00 count as equal and a new
                ' scale alone is neither stored nor reported.
                If Object.Equals(Me.Tp_Wert, value) Then
                    Return
                End If
                Me._Tp_Wert = value
                Me.OnTp_WertChanged()
                Me.OnPropertyChanged("Tp_Wert")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Gueltig_ab() As Date
            Get
                Return Me._Gueltig_ab
            End Get
            Set(ByVal value As Date)
                ' DateTime equality compares ticks only, so a value that differs from the stored
                ' one just in its Kind counts as unchanged and is not stored.
                If Object.Equals(Me.Gueltig_ab, value) Then
                    Return
                End If
                Me._Gueltig_ab = value
                Me.OnGueltig_abChanged()
                Me.OnPropertyChanged("Gueltig_ab")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModusTarifChild_ModusTarif() As Integer
            Get
                Return Me._ModusTarifChild_ModusTarif
            End Get
            Set(ByVal value As Integer)
                ' A changed key goes through OnModusTarifChild_ModusTarifChanged, which also
                ' reports ModusTarif as changed on the base side.
                If Object.Equals(Me.ModusTarifChild_ModusTarif, value) Then
                    Return
                End If
                Me._ModusTarifChild_ModusTarif = value
                Me.OnModusTarifChild_ModusTarifChanged()
                Me.OnPropertyChanged("ModusTarifChild_ModusTarif")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModusTarif() As ModusTarif
            Get
                ' Gives the EntityRef a chance to fill _ModusTarif, through the key, predicate and
                ' setter lambda given in __ModusTarif, before the field is returned.
                Me.__ModusTarif.EnsureValueInitialized()
                Return Me._ModusTarif
            End Get
            Set(ByVal value As ModusTarif)
                ' Read through the getter rather than the field, so the old parent is resolved by
                ' the EntityRef before it is compared and detached.
                Dim previousValue As ModusTarif = Me.ModusTarif
                ' Reference comparison: assigning the same parent object again returns without
                ' touching the key, either collection or any event.
                If (previousValue Is value) Then
                    Return
                End If
                ' Detaching comes first: the field is cleared and the EntityRef told, then this
                ' child is removed from the old parent's ModusTarifChildCollection, so it has left
                ' the old collection before it joins the new one.
                If (previousValue IsNot Nothing) Then
                    Me._ModusTarif = Nothing
                    Me.__ModusTarif.OnValueSet()
                    previousValue.ModusTarifChildCollection.Remove(Me)
                End If
                ' The key is kept in step only when ___Host is set; e.g. a new parent with Id 7
                ' sets the key to 7 and Nothing sets it to 0, while without a host the key keeps
                ' its old value.
                If (Me.___Host IsNot Nothing) Then
                    If (value IsNot Nothing) Then
                        Me.ModusTarifChild_ModusTarif = value.Id
                    Else
                        Me.ModusTarifChild_ModusTarif = 0
                    End If
                End If
                ' The new parent is stored and announced to the EntityRef only after the key has
                ' been updated, in the same order used for the old parent above.
                Me._ModusTarif = value
                Me.__ModusTarif.OnValueSet()
                If (value IsNot Nothing) Then
                    ' Joins the new parent's EntityRefCollection wrapper; a Nothing value leaves
                    ' this child with no parent and in no parent's collection.
                    value.__ModusTarifChildCollection.Add(Me)
                End If
                ' Both channels report the reference change even when no host was attached and the
                ' key stayed as it was.
                Me.___OnPropertyChanged("ModusTarif")
                Me.OnPropertyChanged("ModusTarif")
            End Set
        End Property
        
        #End Region
        
        #Region "Simple Property Changed Handling"
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shadows Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler
    
        ''' <summary>
        ''' Overridable so a subclass can intercept each notification; property names arrive as
        ''' string literals, so renaming a property means updating its literal in the setter as
        ''' well.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Shadows Sub OnPropertyChanged(ByVal [property] As String)
    
            ' PropertyChangedEvent is the delegate field VB declares for the event; testing it
            ' skips building event args when no handler is attached.
            If (Me.PropertyChangedEvent IsNot Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
    
        End Sub
        
        #End Region
        
        #Region "Complex Property Changed Handling"
    
        '''<summary>
        ''' This method is invoked when the ModusTarifChild_ModusTarif property value has changed.
        '''</summary>
        Private Sub OnModusTarifChild_ModusTarifChanged()
    
            ' A new key can select a different parent, so the base side hears about the ModusTarif
            ' reference as well as the key.
            Me.___OnPropertyChanged("ModusTarifChild_ModusTarif")
            Me.___OnPropertyChanged("ModusTarif")
        End Sub
        
        #End Region
        
        #Region "Implementation of LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation"
        
        '''<summary>
        ''' Gets or sets the Id value.
        '''</summary>
        Private Property LightSwitchApplication_ModusTarifChild_DetailsClass_IImplementation_Id() As Integer Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Id
            Get
                ' Forwarding to the public property keeps the equality check and both
                ' notifications for writes made through IImplementation.
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Id property value has changed.
        '''</summary>
        Private Sub OnIdChanged()
    
            ' Base-side notification only; the matching PropertyChanged event is raised by the Id
            ' setter right after this call returns.
            Me.___OnPropertyChanged("Id")
        End Sub
        
        '''<summary>
        ''' Gets or sets the RowVersion value.
        '''</summary>
        Private Property LightSwitchApplication_ModusTarifChild_DetailsClass_IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.RowVersion
            Get
                ' The interface getter returns a fresh clone too, since it reads through the
                ' public RowVersion getter.
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the RowVersion property value has changed.
        '''</summary>
        Private Sub OnRowVersionChanged()
    
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        '''<summary>
        ''' Gets or sets the Tp_Wert value.
        '''</summary>
        Private Property LightSwitchApplication_ModusTarifChild_DetailsClass_IImplementation_Tp_Wert() As Decimal Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Tp_Wert
            Get
                Return Me.Tp_Wert
            End Get
            Set
                Me.Tp_Wert = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Tp_Wert property value has changed.
        '''</summary>
        Private Sub OnTp_WertChanged()
    
            Me.___OnPropertyChanged("Tp_Wert")
        End Sub
        
        '''<summary>
        ''' Gets or sets the Gueltig_ab value.
        '''</summary>
        Private Property LightSwitchApplication_ModusTarifChild_DetailsClass_IImplementation_Gueltig_ab() As Date Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.Gueltig_ab
            Get
                Return Me.Gueltig_ab
            End Get
            Set
                Me.Gueltig_ab = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Gueltig_ab property value has changed.
        '''</summary>
        Private Sub OnGueltig_abChanged()
    
            Me.___OnPropertyChanged("Gueltig_ab")
        End Sub
        
        '''<summary>
        ''' Gets or sets the ModusTarif value.
        '''</summary>
        Private Property LightSwitchApplication_ModusTarifChild_DetailsClass_IImplementation_ModusTarif() As Global.Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ModusTarifChild.DetailsClass.IImplementation.ModusTarif
            Get
                ' Reading through the interface also passes through the public getter, so the
                ' EntityRef is initialized first.
                Return Me.ModusTarif
            End Get
            Set
                ' CType throws InvalidCastException when given another entity type's
                ' implementation; Nothing passes through and clears the parent via the public
                ' setter.
                Me.ModusTarif = CType(value, ModusTarif)
            End Set
        End Property
        
        Private ReadOnly Property __ModusTarif() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusTarif)
            Get
                ' Created once per instance; both the ModusTarif getter and setter reach this
                ' property, so the EntityRef exists before any parent is read or assigned.
                If (Me.___ModusTarif Is Nothing) Then
                    ' Arguments: the owning entity, the reference name, the key property it
                    ' depends on, a predicate accepting a parent whose Id equals
                    ' ModusTarifChild_ModusTarif (key 7 matches the ModusTarif with Id 7), and
                    ' lambdas that read and write _ModusTarif directly, bypassing the public
                    ' setter and its collection bookkeeping.
                    Me.___ModusTarif = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of ModusTarif)( _
                        Me, _
                        "ModusTarif", _
                        New String() {"ModusTarifChild_ModusTarif"}, _
                        Function(e As ModusTarif) Object.Equals(e.Id, Me.ModusTarifChild_ModusTarif), _
                        Function() Me._ModusTarif, _
                        Sub(e As ModusTarif) Me._ModusTarif = e)
                End If
                Return Me.___ModusTarif
            End Get
        End Property
    
        #End Region
    
        #Region "Factory Method"
    
        ''' <summary>
        ''' Every argument passes through its public setter and equality check, so arguments equal
        ''' to a field's default, such as ID 0 or tp_Wert 0, change nothing and raise nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Overloads Shared Function CreateModusTarifChild(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal tp_Wert As Decimal, ByVal gueltig_ab As Date, ByVal modusTarifChild_ModusTarif As Integer) As ModusTarifChild
    
            Dim modusTarifChild As ModusTarifChild = New ModusTarifChild
    
            modusTarifChild.Id = ID
    
            modusTarifChild.RowVersion = rowVersion
    
            modusTarifChild.Tp_Wert = tp_Wert
    
            modusTarifChild.Gueltig_ab = gueltig_ab
    
            ' Only the integer key is set; the ModusTarif reference property is not assigned here,
            ' so no parent collection is touched.
            modusTarifChild.ModusTarifChild_ModusTarif = modusTarifChild_ModusTarif
    
            Return modusTarifChild
        End Function
    
        #End Region
    End Class

End Namespace


Namespace Implementation

    ''' <summary>
    ''' Serialized as a data contract and keyed by Id; besides its scalar values it owns two child
    ''' collections whose membership is decided by each child's foreign key matching this Id.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"),  _
     System.Data.Services.Common.EntitySetAttribute("ModusLaborSet"),  _
     System.Data.Services.Common.DataServiceKeyAttribute("Id"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    Public Class ModusLabor
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, Global.LightSwitchApplication.ModusLabor.DetailsClass.IImplementation
    
        #Region "Simple Properties"
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Versicherung As Global.System.Nullable(Of Boolean)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor As Integer
        
        #End Region
        
        #Region "Complex Properties"
    
        ''' <summary>
        ''' Starts as an empty DataServiceCollection with no DataServiceContext and
        ''' TrackingMode.None, so changes to its items are not tracked by any context.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModusLaborChildCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ModusLaborChild) = New Global.System.Data.Services.Client.DataServiceCollection(Of ModusLaborChild)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModusTarifCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ModusTarif) = New Global.System.Data.Services.Client.DataServiceCollection(Of ModusTarif)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Both wrappers are created on first use by __ModusLaborChildCollection and
        ''' __ModusTarifCollection and are Nothing until then.
        ''' </summary>
        Private ___ModusLaborChildCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusLaborChild)
        
        Private ___ModusTarifCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusTarif)
        
        #End Region
        
        #Region "Property Accessors"
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set(ByVal value As Integer)
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged()
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Me._RowVersion IsNot Nothing) Then
                    Return CType(Me._RowVersion.Clone(), Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set(ByVal value As Byte())
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                Me._RowVersion = value
                Me.OnRowVersionChanged()
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set(ByVal value As String)
                ' Object.Equals on strings is ordinal and case-sensitive, and Nothing differs from
                ' an empty string, so a change of letter case alone, or Nothing replaced by an
                ' empty string, is stored and reported.
                If Object.Equals(Me.Bezeichnung, value) Then
                    Return
                End If
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged()
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Versicherung() As Global.System.Nullable(Of Boolean)
            Get
                Return Me._Versicherung
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                ' Compares the boxed values: Nothing equals only Nothing, so moving between
                ' Nothing and False counts as a change.
                If Object.Equals(Me.Versicherung, value) Then
                    Return
                End If
                Me._Versicherung = value
                Me.OnVersicherungChanged()
                Me.OnPropertyChanged("Versicherung")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor() As Integer
            Get
                Return Me._Labor
            End Get
            Set(ByVal value As Integer)
                ' Labor is a plain Integer with no navigation reference of its own, so only the
                ' value and its two notifications change.
                If Object.Equals(Me.Labor, value) Then
                    Return
                End If
                Me._Labor = value
                Me.OnLaborChanged()
                Me.OnPropertyChanged("Labor")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModusLaborChildCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of ModusLaborChild)
            Get
                ' Initializes the wrapper before handing out the collection, so the wrapper exists
                ' before any caller reads the collection.
                Me.__ModusLaborChildCollection.EnsureValueInitialized()
                Return Me._ModusLaborChildCollection
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of ModusLaborChild))
                ' Replaces the whole collection with no equality check and raises only
                ' PropertyChanged, not ___OnPropertyChanged; the wrapper reads the field through
                ' its lambda at call time, so it sees the new collection.
                Me._ModusLaborChildCollection = value
                Me.OnPropertyChanged("ModusLaborChildCollection")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModusTarifCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of ModusTarif)
            Get
                Me.__ModusTarifCollection.EnsureValueInitialized()
                Return Me._ModusTarifCollection
            End Get
            Set(ByVal value As Global.System.Data.Services.Client.DataServiceCollection(Of ModusTarif))
                ' Same rules as the ModusLaborChildCollection setter: no equality check and no
                ' base-side notification.
                Me._ModusTarifCollection = value
                Me.OnPropertyChanged("ModusTarifCollection")
            End Set
        End Property
        
        #End Region
        
        #Region "Simple Property Changed Handling"
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shadows Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler
    
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Shadows Sub OnPropertyChanged(ByVal [property] As String)
    
            If (Me.PropertyChangedEvent IsNot Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
    
        End Sub
        
        #End Region
        
        #Region "Implementation of LightSwitchApplication.ModusLabor.DetailsClass.IImplementation"
        
        '''<summary>
        ''' Gets or sets the Id value.
        '''</summary>
        Private Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_Id() As Integer Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Id property value has changed.
        '''</summary>
        Private Sub OnIdChanged()
    
            Me.___OnPropertyChanged("Id")
        End Sub
        
        '''<summary>
        ''' Gets or sets the RowVersion value.
        '''</summary>
        Private Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the RowVersion property value has changed.
        '''</summary>
        Private Sub OnRowVersionChanged()
    
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        '''<summary>
        ''' Gets or sets the Bezeichnung value.
        '''</summary>
        Private Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_Bezeichnung() As String Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set
                Me.Bezeichnung = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Bezeichnung property value has changed.
        '''</summary>
        Private Sub OnBezeichnungChanged()
    
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub
        
        '''<summary>
        ''' Gets or sets the Versicherung value.
        '''</summary>
        Private Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_Versicherung() As Global.System.Nullable(Of Boolean) Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Versicherung
            Get
                Return Me.Versicherung
            End Get
            Set
                Me.Versicherung = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Versicherung property value has changed.
        '''</summary>
        Private Sub OnVersicherungChanged()
    
            Me.___OnPropertyChanged("Versicherung")
        End Sub
        
        '''<summary>
        ''' Gets or sets the Labor value.
        '''</summary>
        Private Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_Labor() As Integer Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Labor
            Get
                Return Me.Labor
            End Get
            Set
                Me.Labor = value
            End Set
        End Property
        
        '''<summary>
        ''' This method is invoked when the Labor property value has changed.
        '''</summary>
        Private Sub OnLaborChanged()
    
            Me.___OnPropertyChanged("Labor")
        End Sub
        
        '''<summary>
        ''' Gets the ModusLaborChildCollection value.
        '''</summary>
        Private ReadOnly Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_ModusLaborChildCollection() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.ModusLaborChildCollection
            Get
                ' Exposed to IImplementation as a read-only IEnumerable, still through the public
                ' getter so the wrapper is initialized first.
                Return Me.ModusLaborChildCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Friend, so code elsewhere in the assembly can reach this wrapper, as ModusTarifChild's
        ''' reference setter does with the wrapper on its parent; created once per instance on first
        ''' use.
        ''' </summary>
        Friend ReadOnly Property __ModusLaborChildCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusLaborChild)
            Get
                If (Me.___ModusLaborChildCollection Is Nothing) Then
                    ' Arguments: the owner, the collection name, a reader for the backing field,
                    ' and a predicate accepting a ModusLaborChild whose ModusLaborChild_ModusLabor
                    ' equals this Id; with Id 5, a child keyed 5 belongs and one keyed 6 does not.
                    Me.___ModusLaborChildCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusLaborChild)( _
                        Me, _
                        "ModusLaborChildCollection", _
                        Function() Me._ModusLaborChildCollection, _
                        Function(e As ModusLaborChild) Object.Equals(e.ModusLaborChild_ModusLabor, Me.Id))
                End If
                Return Me.___ModusLaborChildCollection
            End Get
        End Property
        
        '''<summary>
        ''' Gets the ModusTarifCollection value.
        '''</summary>
        Private ReadOnly Property LightSwitchApplication_ModusLabor_DetailsClass_IImplementation_ModusTarifCollection() As Global.System.Collections.IEnumerable Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.ModusTarifCollection
            Get
                Return Me.ModusTarifCollection
            End Get
        End Property
        
        Friend ReadOnly Property __ModusTarifCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusTarif)
            Get
                If (Me.___ModusTarifCollection Is Nothing) Then
                    ' Same shape for ModusTarif children, matched on ModusTarif_ModusLabor; the
                    ' predicate reads Me.Id when called, so after an Id change it matches by the
                    ' new Id.
                    Me.___ModusTarifCollection = New Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ModusTarif)( _
                        Me, _
                        "ModusTarifCollection", _
                        Function() Me._ModusTarifCollection, _
                        Function(e As ModusTarif) Object.Equals(e.ModusTarif_ModusLabor, Me.Id))
                End If
                Return Me.___ModusTarifCollection
            End Get
        End Property
        
        #End Region
        
        #Region "Factory Method"
    
        ''' <summary>
        ''' Versicherung and both collections are not parameters: new instances keep Nothing for
        ''' Versicherung and the empty collections from the field initializers.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Overloads Shared Function CreateModusLabor(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal bezeichnung As String, ByVal labor As Integer) As ModusLabor
    
            Dim modusLabor As ModusLabor = New ModusLabor
    
            modusLabor.Id = ID
    
            ' The setter stores the caller's array as is; a Nothing argument equals the initial
            ' Nothing and is skipped without any event.
            modusLabor.RowVersion = rowVersion
    
            modusLabor.Bezeichnung = bezeichnung
    
            modusLabor.Labor = labor
    
            Return modusLabor
        End Function
    
        #End Region
        
    End Class

End Namespace

#End Region
