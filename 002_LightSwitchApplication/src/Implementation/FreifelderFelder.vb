' Client-side entity for one record with an integer key, a row version, a text value and a
' nullable foreign key pointing to a FreifelderGruppe, plus a navigation property to that parent.
' Each primitive setter returns early when the value is unchanged; otherwise it stores the value,
' notifies the inherited ___OnPropertyChanged and then raises the public PropertyChanged event.
' The parent reference is tracked by a lazily created EntityRef that resolves the parent by
' matching its Id to the foreign key, and setting it also moves this record between the parents'
' FreifelderFelder collections. The private IImplementation members forward to the public
' properties, so the LightSwitch details layer reads and writes the same state with the same
' notifications.
Imports System.Data.Services.Common
Imports System.Runtime.Serialization

Namespace Implementation
    
    ''' <summary>
    ''' Registers the entity set name and marks Id as the key that data services use to identify
    ''' each record.
    ''' </summary>
    <EntitySetAttribute("FreifelderFelderSet"),  _
     DataServiceKeyAttribute("Id")>  _
    <DataContractAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>  _
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1812:AvoidUninstantiatedInternalClasses")>  _
    Public Class FreifelderFelder
        Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
        Implements System.ComponentModel.INotifyPropertyChanged, LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation
        
        #Region "Primitive Properties"
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Bezeichnung As String
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FreifelderGruppe_FreifelderFelder As System.Nullable(Of Integer)
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateFreifelderFelder(ByVal ID As Integer, ByVal rowVersion() As Byte, ByVal bezeichnung As String) As FreifelderFelder
            
            Dim freifelderFelder As New FreifelderFelder
            freifelderFelder.Id = ID
            freifelderFelder.RowVersion = rowVersion
            freifelderFelder.Bezeichnung = bezeichnung
            Return freifelderFelder
        End Function
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id As Integer
            Get
                Return Me._Id
            End Get
            Set
                ' Both sides are boxed for the comparison, so assigning the current Id again
                ' returns before any notification.
                If Object.Equals(Me.Id, value) Then
                    Return
                End If
                
                Me._Id = value
                Me.OnIdChanged
                Me.OnPropertyChanged("Id")
            End Set
        End Property
        Private Sub OnIdChanged()
            Me.___OnPropertyChanged("Id")
        End Sub
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion As Byte()
            Get
                ' The getter hands out a clone, so a caller that edits the returned array does not
                ' alter the stored version.
                If (Not (Me._RowVersion) Is Nothing) Then
                    Return CType(Me._RowVersion.Clone,Byte())
                End If
                Return Nothing
            End Get
            Set
                ' The comparison is by content, so an array equal to the stored version is not
                ' treated as a change.
                If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
                    Return
                End If
                
                Me._RowVersion = value
                Me.OnRowVersionChanged
                Me.OnPropertyChanged("RowVersion")
            End Set
        End Property
        Private Sub OnRowVersionChanged()
            Me.___OnPropertyChanged("RowVersion")
        End Sub
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Bezeichnung As String
            Get
                Return Me._Bezeichnung
            End Get
            Set
                If Object.Equals(Me.Bezeichnung, value) Then
                    Return
                End If
                
                Me._Bezeichnung = value
                Me.OnBezeichnungChanged
                Me.OnPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private Sub OnBezeichnungChanged()
            Me.___OnPropertyChanged("Bezeichnung")
        End Sub
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FreifelderGruppe_FreifelderFelder As System.Nullable(Of Integer)
            Get
                Return Me._FreifelderGruppe_FreifelderFelder
            End Get
            Set
                ' Nothing compared with Nothing counts as equal, so clearing an already empty key
                ' raises no events.
                If Object.Equals(Me.FreifelderGruppe_FreifelderFelder, value) Then
                    Return
                End If
                
                Me._FreifelderGruppe_FreifelderFelder = value
                Me.OnFreifelderGruppe_FreifelderFelderChanged
                Me.OnPropertyChanged("FreifelderGruppe_FreifelderFelder")
            End Set
        End Property
        Private Sub OnFreifelderGruppe_FreifelderFelderChanged()
            Me.___OnPropertyChanged("FreifelderGruppe_FreifelderFelder")
            ' The parent reference is derived from this key, so its property name is signalled as
            ' well and listeners re-read it.
            Me.___OnPropertyChanged("FreifelderGruppeCollection")
        End Sub
        
        #End Region
        
        #Region "Complex Navigation Properties"
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _FreifelderGruppeCollection As FreifelderGruppe
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property FreifelderGruppeCollection As FreifelderGruppe
            Get
                Me.__FreifelderGruppeCollection.EnsureValueInitialized
                Return Me._FreifelderGruppeCollection
            End Get
            Set
                ' Reading through the getter makes oldValue the parent the EntityRef has resolved,
                ' not only whatever the backing field held.
                Dim oldValue As FreifelderGruppe = Me.FreifelderGruppeCollection
                If (oldValue Is value) Then
                    Return
                End If
                ' The old parent is detached first: the field is cleared, the EntityRef is told,
                ' and this record is removed from the old parent's collection before any new
                ' parent is attached.
                If (Not (oldValue) Is Nothing) Then
                    Me._FreifelderGruppeCollection = Nothing
                    Me.__FreifelderGruppeCollection.OnValueSet
                    oldValue.FreifelderFelder.Remove(Me)
                End If
                ' The foreign key is synced only while ___Host is set; without it only the
                ' reference changes. Example: a parent with Id 5 sets the key to 5, which also
                ' signals both property names through OnFreifelderGruppe_FreifelderFelderChanged.
                If (Not (Me.___Host) Is Nothing) Then
                    If (Not (value) Is Nothing) Then
                        Me.FreifelderGruppe_FreifelderFelder = value.Id
                    Else
                        Me.FreifelderGruppe_FreifelderFelder = Nothing
                    End If
                End If
                Me._FreifelderGruppeCollection = value
                Me.__FreifelderGruppeCollection.OnValueSet
                If (Not (value) Is Nothing) Then
                    ' Adding this record to the new parent's collection keeps both sides of the
                    ' relation in step.
                    value.__FreifelderFelder.Add(Me)
                End If
                ' The inherited notification comes before the public event, the same order the
                ' primitive setters use.
                Me.___OnPropertyChanged("FreifelderGruppeCollection")
                Me.OnPropertyChanged("FreifelderGruppeCollection")
            End Set
        End Property
        
        #End Region
        
        #Region "INotifyPropertyChanged Members"
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Overridable Sub OnPropertyChanged(ByVal [property] As String)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.PropertyChangedEvent) Is Nothing) Then
                RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs([property]))
            End If
        End Sub
        
        #End Region
        
        #Region "IImplementation Members"
        
        ''' <summary>
        ''' Explicit interface members route through the public properties, so the details layer
        ''' gets the same unchanged-value checks and notifications.
        ''' </summary>
        Private Property DetailsClass_IImplementation_Id As Integer Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set
                Me.Id = value
            End Set
        End Property
        
        Private Property DetailsClass_IImplementation_RowVersion As Byte() Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set
                Me.RowVersion = value
            End Set
        End Property
        
        Private Property DetailsClass_IImplementation_Bezeichnung As String Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.Bezeichnung
            Get
                Return Me.Bezeichnung
            End Get
            Set
                Me.Bezeichnung = value
            End Set
        End Property
        
        Private Property DetailsClass_IImplementation_FreifelderGruppeCollection As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.FreifelderFelder.DetailsClass.IImplementation.FreifelderGruppeCollection
            Get
                Return Me.FreifelderGruppeCollection
            End Get
            Set
                ' CType throws InvalidCastException for any value that is not a FreifelderGruppe;
                ' Nothing passes through and detaches the parent.
                Me.FreifelderGruppeCollection = CType(value,FreifelderGruppe)
            End Set
        End Property
        
        #End Region
        
        ''' <summary>
        ''' Creates the EntityRef on first access and reuses it afterwards. It is given the owner,
        ''' the navigation property name, the foreign key property it depends on, a predicate for
        ''' finding the parent, and a getter and setter for the backing field.
        ''' </summary>
        Private ReadOnly Property __FreifelderGruppeCollection() As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of FreifelderGruppe)
            Get
                If (Me.___FreifelderGruppeCollection Is Nothing) Then
                    ' The predicate compares a candidate's Id with the nullable key; a key of 5
                    ' boxes as the integer 5 and matches a parent with Id 5, while a key of
                    ' Nothing matches no parent.
                    Me.___FreifelderGruppeCollection = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of FreifelderGruppe)(Me, "FreifelderGruppeCollection", New String() {"FreifelderGruppe_FreifelderFelder"}, Function(e) Object.Equals(e.Id, Me.FreifelderGruppe_FreifelderFelder), Function() Me._FreifelderGruppeCollection, Sub(e) Me._FreifelderGruppeCollection = e)
                End If
                Return Me.___FreifelderGruppeCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Stays Nothing until __FreifelderGruppeCollection is first read.
        ''' </summary>
        Private ___FreifelderGruppeCollection As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRef(Of FreifelderGruppe)
    End Class
End Namespace
