' Client-side entity for one FreifelderGruppe record, holding an integer key, a byte-array row
' version, a name string and a collection of related FreifelderFelder entities. Each scalar setter
' returns early when the new value equals the current one. Otherwise it stores the value, passes
' the property name to the base class's ___OnPropertyChanged, and then raises its own
' PropertyChanged event. The related collection starts empty, and its getter first has a lazily
' built EntityRefCollection initialize the value. The private interface members route reads and
' writes through the public properties, so callers of the details interface get the same checks
' and notifications.
Option Strict On
Option Explicit On

Imports Microsoft.LightSwitch.Model
Imports System.Windows

Imports System
Imports System.Data.Services.Client
Imports System.Data.Services.Common
Imports System.Runtime.Serialization

Namespace Implementation
''' <summary>
''' DataServiceKey names Id as the entity key and EntitySet names the set, so a rename of the
''' property or set has to be matched in these strings.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
<Global.System.Runtime.Serialization.DataContractAttribute(Namespace:="http://schemas.datacontract.org/2004/07/ApplicationData.Implementation")>
<Global.System.Data.Services.Common.EntitySetAttribute("FreifelderGruppeSet")>
<Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>
Public Class FreifelderGruppe
Inherits Microsoft.LightSwitch.ClientGenerated.Implementation.EntityBase
Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation
Implements System.ComponentModel.INotifyPropertyChanged


#Region "Class FreifelderGruppe Constructors"


''' <summary>
''' Class FreifelderGruppe Constructor
''' </summary>
Public Sub New()

    MyBase.New

	    ' Passing Nothing as the items and TrackingMode.None gives an empty collection bound to no
	    ' DataServiceContext, so items added to it directly are not recorded as changes by a
	    ' context.
	    Me._FreifelderFelder= New Global.System.Data.Services.Client.DataServiceCollection(Of FreifelderFelder)(Nothing, Global.System.Data.Services.Client.TrackingMode.None)

End Sub

#End Region

'''<summary>
'''Factory method creates new FreifelderGruppe.
'''</summary>

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
   Public Shared Function CreateFreifelderGruppe(ID As Integer,
rowVersion As Byte(),
fenstername As String
) As FreifelderGruppe 


    ' The values below go through the property setters, so the equality check and notifications
    ' run; on a fresh instance an ID of 0 matches the default and raises nothing.
    Dim newFreifelderGruppe As New FreifelderGruppe()

    ' Initialize properties that do not allow null values.
    newFreifelderGruppe.Id = ID
    ' The caller's array is stored as passed; only the getter hands out copies.
    newFreifelderGruppe.RowVersion = rowVersion
    newFreifelderGruppe.Fenstername = fenstername

    Return newFreifelderGruppe 
End Function

#Region "Simple Properties"

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Id As Integer 

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Id As Integer 
    Get
    
        Return Me._Id
        
    End Get
    Set(value As Integer)
    
        ' Object.Equals compares the boxed integers by value, so writing the current Id again
        ' returns before any notification.
        If Object.Equals(Me.Id, value) Then
            Return
        End If

        Me._Id = value
        ' The base class is told of the change through OnIdChanged before PropertyChanged
        ' subscribers are called.
        Me.OnIdChanged
    Me.OnPropertyChanged("Id")
    
    End Set
End Property
Private Sub OnIdChanged()
    Me.___OnPropertyChanged("Id")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _RowVersion As Byte() 

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property RowVersion As Byte() 
    Get
    
        ' A caller that edits the returned array leaves the stored version untouched; a Nothing
        ' field is returned as Nothing.
        Return If(Me._RowVersion Is Nothing, Nothing, DirectCast(Me._RowVersion.Clone(), Byte()))
        
    End Get
    Set(value As Byte())
    
        ' The comparison is by content, so an array equal to the stored version is not
        ' treated as a change.
        If StructuralComparisons.StructuralEqualityComparer.Equals(Me.RowVersion, value) Then
            Return
        End If

        ' Reached only when contents differ: with {1,2} stored, a new {1,2} array returned early
        ' above, while {1,3} is stored here.
        Me._RowVersion = value
        Me.OnRowVersionChanged
    Me.OnPropertyChanged("RowVersion")
    
    End Set
End Property
Private Sub OnRowVersionChanged()
    Me.___OnPropertyChanged("RowVersion")
End Sub


<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _Fenstername As String 

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property Fenstername As String 
    Get
    
        Return Me._Fenstername
        
    End Get
    Set(value As String)
    
        ' String equality is ordinal and case-sensitive, so changing "Abc" to "abc" counts as a
        ' change and raises both notifications.
        If Object.Equals(Me.Fenstername, value) Then
            Return
        End If

        Me._Fenstername = value
        Me.OnFensternameChanged
    Me.OnPropertyChanged("Fenstername")
    
    End Set
End Property
Private Sub OnFensternameChanged()
    Me.___OnPropertyChanged("Fenstername")
End Sub


#End Region

#Region "Navigation Properties"

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Private _FreifelderFelder As Global.System.Data.Services.Client.DataServiceCollection(Of FreifelderFelder)

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>
Public Property FreifelderFelder As Global.System.Data.Services.Client.DataServiceCollection(Of FreifelderFelder)
    Get

        ' The reference helper is created on first use and asked to initialize the value on every
        ' read, before the field is returned.
        Me.__FreifelderFelder.EnsureValueInitialized()
        
        Return Me._FreifelderFelder
        
    End Get
    Set(value As Global.System.Data.Services.Client.DataServiceCollection(Of FreifelderFelder))
        ' Unlike the scalar setters, there is no equality check and no ___OnPropertyChanged call
        ' here, so assigning the same collection again still raises PropertyChanged.
        Me._FreifelderFelder  = value
        Me.OnPropertyChanged("FreifelderFelder")
    End Set
End Property

#End Region


#Region "INotifyPropertyChanged Members"

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")> _
    Protected Overridable Sub OnPropertyChanged([property] As String)
        ' PropertyChangedEvent is the event's backing delegate, so the event is raised only when a
        ' handler is attached.
        If (Not (Me.PropertyChangedEvent) Is Nothing) Then
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs([property]))
        End If
    End Sub

#End Region


#Region " Explicit Interface Implementations for Details "

        #Region " LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation "
            '' Id
            '' Implementing property Id for interface IImplementation 
            Private Property LightSwitchApplication_FreifelderGruppe_DetailsClass_IImplementation_Id() As Integer _
            Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.Id
                Get
                    Return Me.Id
                End Get
                Set
                    Me.Id= Value
                End Set
                
            End Property
            '' RowVersion
            '' Implementing property RowVersion for interface IImplementation 
            Private Property LightSwitchApplication_FreifelderGruppe_DetailsClass_IImplementation_RowVersion() As Byte() _
            Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.RowVersion
                Get
                    Return Me.RowVersion
                End Get
                Set
                    Me.RowVersion= Value
                End Set
                
            End Property
            '' Fenstername
            '' Implementing property Fenstername for interface IImplementation 
            Private Property LightSwitchApplication_FreifelderGruppe_DetailsClass_IImplementation_Fenstername() As String _
            Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.Fenstername
                Get
                    Return Me.Fenstername
                End Get
                Set
                    Me.Fenstername= Value
                End Set
                
            End Property
            
            '' FreifelderFelder
            Private ReadOnly Property LightSwitchApplication_FreifelderGruppe_DetailsClass_IImplementation_FreifelderFelder() As System.Collections.IEnumerable _
            Implements LightSwitchApplication.FreifelderGruppe.DetailsClass.IImplementation.FreifelderFelder
                Get
                    ' Going through the public getter means reads via the interface also run the
                    ' initialization step; the interface sees the collection only as a read-only
                    ' IEnumerable.
                    Return Me.FreifelderFelder
                End Get
            End Property
            
        #End Region

#End Region



#Region " Entity Sets "

Private ___FreifelderFelder As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of FreifelderFelder)

    Friend ReadOnly Property __FreifelderFelder As Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of FreifelderFelder)
        Get
            If ___FreifelderFelder Is Nothing Then
                ' The helper receives this entity, the navigation name, a lambda that reads the
                ' current field (so a collection assigned later is seen), and a predicate matching
                ' items whose FreifelderGruppe_FreifelderFelder equals Id, read each time the
                ' predicate runs.
                ___FreifelderFelder = New Microsoft.LightSwitch.ClientGenerated.Implementation.EntityRefCollection(Of FreifelderFelder)(Me, "FreifelderFelder", Function() Me._FreifelderFelder, Function(e) Object.Equals(e.FreifelderGruppe_FreifelderFelder, Id))
            End If
            Return ___FreifelderFelder
        End Get
    End Property

#End Region

End Class
End Namespace
