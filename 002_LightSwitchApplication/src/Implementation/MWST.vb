' Holds one client-side MWST record for a LightSwitch data service: three scalar values
' (Bezeichnung, the key Id and a RowVersion byte array) plus eight collections of related entities
' that point back at Id. Scalar setters ignore unchanged values, store the new one, call a private
' On...Changed hook that forwards to the base class's ___OnPropertyChanged, and finally raise this
' class's own PropertyChanged event. Each collection getter first makes sure a lazily built
' EntityRefCollection wrapper exists and has initialized its value, then returns the raw
' DataServiceCollection field; the wrapper reads that field and matches children by key at the
' time it is called. Private members explicitly implement MWST.DetailsClass.IImplementation by
' forwarding to the public properties, so interface callers get the same checks and notifications.
' The class attributes mark Id as the data service key and name the entity set MWSTSet.
Option Strict On
Option Explicit On

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Threading
Imports Microsoft.LightSwitch.Utilities
Imports Microsoft.LightSwitch.Client
Imports Microsoft.LightSwitch.Details
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Framework.Client
Namespace Implementation

    #Region "Entities"

    ''' <summary>
    ''' The MWST entity.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), Global.System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation"), Global.System.Data.Services.Common.EntitySetAttribute("MWSTSet"), Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")> _
    Public Class MWST
        Inherits Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements Global.System.ComponentModel.INotifyPropertyChanged, Global.LightSwitchApplication.MWST.DetailsClass.IImplementation

        ''' <summary>
        ''' Backing field for Bezeichnung; it is Nothing until set, and only the Bezeichnung setter
        ''' writes it.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        ''' <summary>
        ''' Backing field for the key; it starts at 0, so assigning 0 to a new instance raises no
        ''' change notification at all.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        ''' <summary>
        ''' Holds the array passed to the RowVersion setter by reference; the getter hands out
        ''' clones, so readers cannot alter this field, but whoever passed the array in still can.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion As Byte()
        
        ''' <summary>
        ''' Each related collection starts empty, with no DataServiceContext and TrackingMode.None,
        ''' so adding or removing items is not recorded by a data service context; the field is
        ''' Nothing only if a setter assigns Nothing.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _MWSTDetail As Global.System.Data.Services.Client.DataServiceCollection(Of MWSTDetail) = New Global.System.Data.Services.Client.DataServiceCollection(Of MWSTDetail)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Medikamente As Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente) = New Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _TarifSetItem As Global.System.Data.Services.Client.DataServiceCollection(Of TarifSetItem) = New Global.System.Data.Services.Client.DataServiceCollection(Of TarifSetItem)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor01 As Global.System.Data.Services.Client.DataServiceCollection(Of Labor) = New Global.System.Data.Services.Client.DataServiceCollection(Of Labor)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Labor01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of Labor01) = New Global.System.Data.Services.Client.DataServiceCollection(Of Labor01)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Tarif01Collection As Global.System.Data.Services.Client.DataServiceCollection(Of Tarif01) = New Global.System.Data.Services.Client.DataServiceCollection(Of Tarif01)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffKopfCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf) = New Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ReOffPosCollection As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffPos) = New Global.System.Data.Services.Client.DataServiceCollection(Of ReOffPos)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)
        
        ''' <summary>
        ''' Sets the three scalars through their property setters, so the usual equality checks
        ''' apply: CreateMWST(Nothing, 0, Nothing) changes nothing, since each value equals the
        ''' field default and every setter returns early, while CreateMWST("A", 7, bytes) runs all
        ''' three change hooks. The new instance has no PropertyChanged subscribers yet, so
        ''' OnPropertyChanged raises nothing here.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateMWST(ByVal bezeichnung As String, ByVal ID As Integer, ByVal rowVersion As Byte()) As MWST
            Dim mWST As MWST = New MWST()
            mWST.Bezeichnung = bezeichnung
            mWST.Id = ID
            mWST.RowVersion = rowVersion
            Return mWST
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung() As String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                ' Object.Equals treats two Nothing values as equal and compares strings by
                ' content, so reassigning the same text returns here with no events.
                If Object.Equals(Me.Bezeichnung, value) Then
                    Return
                End If
                ' The field is written before both notifications so that handlers reading
                ' Bezeichnung already see the new value; the base-class hook runs before the
                ' PropertyChanged event.
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Both Integers are boxed and compared by value: with Id at 5, setting 5 returns
                ' here, while setting 6 stores it and raises both notifications. Changing Id also
                ' changes which children the relation predicates below match, since they read
                ' Me.Id each time they run.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                ' A Nothing version is returned as Nothing rather than cloned, because Clone
                ' cannot be called on a null reference.
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' Clone of a byte array copies every byte, so edits to the returned array
                    ' never reach the stored version, and each read allocates a new array.
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                ' The array is stored as passed, without copying; later changes to it by the
                ' caller show up in RowVersion without any notification.
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        
        ''' <summary>
        ''' Collection setters, unlike the scalar ones, have no equality check and no base-class
        ''' hook: every assignment, even of the same instance, raises PropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property MWSTDetail() As Global.System.Data.Services.Client.DataServiceCollection(Of MWSTDetail)
            Get
                ' Reading the wrapper creates it on first use and asks it to ensure its value is
                ' initialized; only then is the raw field returned, so callers never see the
                ' collection before that step has run.
                Me.__MWSTDetail.EnsureValueInitialized()
                Return Me._MWSTDetail
            End Get
            Set
                ' Replacing the field also replaces what the __MWSTDetail wrapper sees, because
                ' its getter lambda reads _MWSTDetail at call time instead of keeping the old
                ' instance.
                Me._MWSTDetail = value
                Me.OnPropertyChanged("MWSTDetail")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as MWSTDetail: the getter goes through the __Medikamente wrapper first, and
        ''' the setter only swaps the field and raises PropertyChanged.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Medikamente() As Global.System.Data.Services.Client.DataServiceCollection(Of Medikamente)
            Get
                Me.__Medikamente.EnsureValueInitialized()
                Return Me._Medikamente
            End Get
            Set
                Me._Medikamente = value
                Me.OnPropertyChanged("Medikamente")
            End Set
        End Property
        
        ''' <summary>
        ''' Read through the __TarifSetItem wrapper, whose predicate matches children on
        ''' Tarif01_MWST against this Id.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property TarifSetItem() As Global.System.Data.Services.Client.DataServiceCollection(Of TarifSetItem)
            Get
                Me.__TarifSetItem.EnsureValueInitialized()
                Return Me._TarifSetItem
            End Get
            Set
                Me._TarifSetItem = value
                Me.OnPropertyChanged("TarifSetItem")
            End Set
        End Property
        
        ''' <summary>
        ''' This property holds Labor items, while Labor01Collection below holds Labor01 items; its
        ''' wrapper matches children on Table1Item_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor01() As Global.System.Data.Services.Client.DataServiceCollection(Of Labor)
            Get
                Me.__Labor01.EnsureValueInitialized()
                Return Me._Labor01
            End Get
            Set
                Me._Labor01 = value
                Me.OnPropertyChanged("Labor01")
            End Set
        End Property
        
        ''' <summary>
        ''' Read through __Labor01Collection, which matches Labor01 children on Labor01_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Labor01Collection() As Global.System.Data.Services.Client.DataServiceCollection(Of Labor01)
            Get
                Me.__Labor01Collection.EnsureValueInitialized()
                Return Me._Labor01Collection
            End Get
            Set
                Me._Labor01Collection = value
                Me.OnPropertyChanged("Labor01Collection")
            End Set
        End Property
        
        ''' <summary>
        ''' Read through __Tarif01Collection, which matches Tarif01 children on Tarif01_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Tarif01Collection() As Global.System.Data.Services.Client.DataServiceCollection(Of Tarif01)
            Get
                Me.__Tarif01Collection.EnsureValueInitialized()
                Return Me._Tarif01Collection
            End Get
            Set
                Me._Tarif01Collection = value
                Me.OnPropertyChanged("Tarif01Collection")
            End Set
        End Property
        
        ''' <summary>
        ''' Read through __ReOffKopfCollection, which matches ReOffKopf children on ReOffKopf_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffKopfCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffKopf)
            Get
                Me.__ReOffKopfCollection.EnsureValueInitialized()
                Return Me._ReOffKopfCollection
            End Get
            Set
                Me._ReOffKopfCollection = value
                Me.OnPropertyChanged("ReOffKopfCollection")
            End Set
        End Property
        
        ''' <summary>
        ''' Read through __ReOffPosCollection, which matches ReOffPos children on ReOffPos_MWST.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ReOffPosCollection() As Global.System.Data.Services.Client.DataServiceCollection(Of ReOffPos)
            Get
                Me.__ReOffPosCollection.EnsureValueInitialized()
                Return Me._ReOffPosCollection
            End Get
            Set
                Me._ReOffPosCollection = value
                Me.OnPropertyChanged("ReOffPosCollection")
            End Set
        End Property
    
        ''' <summary>
        ''' Raised by OnPropertyChanged after each real scalar change and on every collection
        ''' assignment, separately from the base class's ___OnPropertyChanged notifications.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Overridable so a subclass can intercept every notification this class raises; the name
        ''' is passed unchanged into PropertyChangedEventArgs.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' PropertyChangedEvent is the hidden backing field VB creates for the event; it is
            ' Nothing while nobody has subscribed, and then no event args are allocated.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        ''' <summary>
        ''' Private, so reachable only through IImplementation; it forwards to the public property,
        ''' so writes via the interface get the same equality check and both notifications.
        ''' </summary>
        Private Property IImplementation_Bezeichnung As String Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set
                Me.Bezeichnung = value
            End Set
        End Property
        
        ''' <summary>
        ''' Called by the Bezeichnung setter only after a real change and before PropertyChanged,
        ''' passing the same property name to the base class's notification.
        ''' </summary>
        Private Sub OnBezeichnungChanged()
            Me.___OnPropertyChanged("Bezeichnung")
            
        End Sub
        
        ''' <summary>
        ''' Forwards the key through the interface; a write here also changes which related rows the
        ''' wrapper predicates match.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        ''' <summary>
        ''' Runs only when the boxed comparison in the Id setter found a different value.
        ''' </summary>
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
            
        End Sub
        
        ''' <summary>
        ''' Reads through here get a clone, just as with the public getter, and writes go through
        ''' the content comparison.
        ''' </summary>
        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not called when the new array has the same bytes as the stored one, even if it is a
        ''' different array instance.
        ''' </summary>
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
            
        End Sub
        
        ''' <summary>
        ''' Exposes the collection only as a read-only non-generic IEnumerable; it goes through the
        ''' public getter, so the wrapper is initialized first.
        ''' </summary>
        Private ReadOnly Property IImplementation_MWSTDetail As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.MWSTDetail
            Get
                Return Me.MWSTDetail
            End Get
        End Property
        
        ''' <summary>
        ''' Built on first use and cached; its arguments are this owner, the navigation name, a
        ''' function returning the current backing collection, and a predicate that accepts a child
        ''' whose MWST_MWSTDetail equals this entity's Id.
        ''' </summary>
        Friend ReadOnly Property __MWSTDetail() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of MWSTDetail)
            Get
                ' Lazy creation means a new MWST builds no wrappers until a collection is read.
                If (Me.___MWSTDetail Is Nothing) Then
                    ' Object.Equals compares the child's key value with the current Id, so with Id
                    ' 7 a child holding 7 matches and one holding 8 or Nothing does not.
                    Me.___MWSTDetail = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of MWSTDetail)(Me, "MWSTDetail", Function() Me._MWSTDetail, Function(e) Object.Equals(e.MWST_MWSTDetail, Me.Id))
                End If
                Return Me.___MWSTDetail
            End Get
        End Property
        ''' <summary>
        ''' Cache for the wrapper; it is Nothing until __MWSTDetail is first read and is written
        ''' only by that getter.
        ''' </summary>
        Private ___MWSTDetail As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of MWSTDetail)
        
        Private ReadOnly Property IImplementation_Medikamente As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Medikamente
            Get
                Return Me.Medikamente
            End Get
        End Property
        
        Friend ReadOnly Property __Medikamente() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)
            Get
                If (Me.___Medikamente Is Nothing) Then
                    ' Same construction as for MWSTDetail, matching Medikamente children whose
                    ' Medikamente_MWST equals this Id.
                    Me.___Medikamente = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)(Me, "Medikamente", Function() Me._Medikamente, Function(e) Object.Equals(e.Medikamente_MWST, Me.Id))
                End If
                Return Me.___Medikamente
            End Get
        End Property
        ''' <summary>
        ''' Written only by __Medikamente, on its first read.
        ''' </summary>
        Private ___Medikamente As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Medikamente)
        
        Private ReadOnly Property IImplementation_TarifSetItem As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.TarifSetItem
            Get
                Return Me.TarifSetItem
            End Get
        End Property
        
        Friend ReadOnly Property __TarifSetItem() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifSetItem)
            Get
                If (Me.___TarifSetItem Is Nothing) Then
                    ' The navigation name is "TarifSetItem", and the predicate compares
                    ' Tarif01_MWST with Me.Id.
                    Me.___TarifSetItem = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifSetItem)(Me, "TarifSetItem", Function() Me._TarifSetItem, Function(e) Object.Equals(e.Tarif01_MWST, Me.Id))
                End If
                Return Me.___TarifSetItem
            End Get
        End Property
        Private ___TarifSetItem As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of TarifSetItem)
        
        Private ReadOnly Property IImplementation_Labor01 As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Labor01
            Get
                Return Me.Labor01
            End Get
        End Property
        
        Friend ReadOnly Property __Labor01() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor)
            Get
                If (Me.___Labor01 Is Nothing) Then
                    ' Items here are of type Labor, and the predicate reads Table1Item_MWST from
                    ' each one.
                    Me.___Labor01 = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor)(Me, "Labor01", Function() Me._Labor01, Function(e) Object.Equals(e.Table1Item_MWST, Me.Id))
                End If
                Return Me.___Labor01
            End Get
        End Property
        Private ___Labor01 As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor)
        
        Private ReadOnly Property IImplementation_Labor01Collection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Labor01Collection
            Get
                Return Me.Labor01Collection
            End Get
        End Property
        
        Friend ReadOnly Property __Labor01Collection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor01)
            Get
                If (Me.___Labor01Collection Is Nothing) Then
                    ' The predicate compares Labor01_MWST with Me.Id, so with Id 3 only Labor01
                    ' rows holding 3 match.
                    Me.___Labor01Collection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor01)(Me, "Labor01Collection", Function() Me._Labor01Collection, Function(e) Object.Equals(e.Labor01_MWST, Me.Id))
                End If
                Return Me.___Labor01Collection
            End Get
        End Property
        Private ___Labor01Collection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Labor01)
        
        Private ReadOnly Property IImplementation_Tarif01Collection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.Tarif01Collection
            Get
                Return Me.Tarif01Collection
            End Get
        End Property
        
        Friend ReadOnly Property __Tarif01Collection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Tarif01)
            Get
                If (Me.___Tarif01Collection Is Nothing) Then
                    ' The predicate compares each Tarif01's Tarif01_MWST with Me.Id, read at the
                    ' time the predicate runs.
                    Me.___Tarif01Collection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Tarif01)(Me, "Tarif01Collection", Function() Me._Tarif01Collection, Function(e) Object.Equals(e.Tarif01_MWST, Me.Id))
                End If
                Return Me.___Tarif01Collection
            End Get
        End Property
        Private ___Tarif01Collection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of Tarif01)
        
        Private ReadOnly Property IImplementation_ReOffKopfCollection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.ReOffKopfCollection
            Get
                Return Me.ReOffKopfCollection
            End Get
        End Property
        
        Friend ReadOnly Property __ReOffKopfCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
            Get
                If (Me.___ReOffKopfCollection Is Nothing) Then
                    ' The predicate compares ReOffKopf_MWST with Me.Id; the getter lambda returns
                    ' whatever _ReOffKopfCollection holds at call time.
                    Me.___ReOffKopfCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)(Me, "ReOffKopfCollection", Function() Me._ReOffKopfCollection, Function(e) Object.Equals(e.ReOffKopf_MWST, Me.Id))
                End If
                Return Me.___ReOffKopfCollection
            End Get
        End Property
        Private ___ReOffKopfCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffKopf)
        
        Private ReadOnly Property IImplementation_ReOffPosCollection As Global.System.Collections.IEnumerable Implements LightSwitchApplication.MWST.DetailsClass.IImplementation.ReOffPosCollection
            Get
                Return Me.ReOffPosCollection
            End Get
        End Property
        
        Friend ReadOnly Property __ReOffPosCollection() As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffPos)
            Get
                If (Me.___ReOffPosCollection Is Nothing) Then
                    ' Last wrapper built the same way, matching ReOffPos children on
                    ' ReOffPos_MWST.
                    Me.___ReOffPosCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffPos)(Me, "ReOffPosCollection", Function() Me._ReOffPosCollection, Function(e) Object.Equals(e.ReOffPos_MWST, Me.Id))
                End If
                Return Me.___ReOffPosCollection
            End Get
        End Property
        ''' <summary>
        ''' Like the other wrapper caches, it is written only by its Friend getter and is Nothing
        ''' until that getter runs.
        ''' </summary>
        Private ___ReOffPosCollection As Global.Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of ReOffPos)
        
    End Class

    #End Region


End Namespace
