' Defines the Table1Item entity, which holds only a key and a row version, and connects it to
' LightSwitch through DetailsClass.IImplementation. The interface members forward to the public
' properties. Property changes pass to the host stored by Initialize through the OnPropertyChanged
' override, so nothing reaches a host before that call.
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
     EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="Table1Item"), _
     GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCode()> _
    Public Class Table1Item
        Inherits EntityObject
        Implements LightSwitchApplication.Table1Item.DetailsClass.IImplementation

        ''' <summary>
        ''' Leaves Id at 0 and RowVersion at Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()> _
        Public Sub New()
        End Sub

#Region "Factory Method"

        '''<summary>
        ''' Create a new Table1Item object.
        '''</summary>
        '''<param name="id">Initial value for the Id property.</param>
        '''<param name="rowVersion">Initial value for the RowVersion property.</param>
        Public Shared Function CreateTable1Item(id As Int32, rowVersion As Byte()) As Table1Item
            ' Sets both non-nullable properties through their setters. With id 0 the Id setter
            ' finds no change from the default and reports nothing, while RowVersion is always
            ' reported, even for Nothing.
            Dim newTable1Item As New Table1Item()
            newTable1Item.Id = id
            newTable1Item.RowVersion = rowVersion
            Return newTable1Item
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
                ' Equal values are dropped: setting 4 when _Id is 4 leaves the object unchanged
                ' and raises no events. The RowVersion setter has no such check.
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
                ' Read through StructuralObject.GetValidValue rather than returning the field; the
                ' setter stores the given array reference as is.
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        Private _RowVersion As Byte()

#End Region

#Region "IImplementation Members"
        ''' <summary>
        ''' Forwards to Id, so writes through the interface keep the equality check and the change
        ''' reporting.
        ''' </summary>
        Private Property IImplementation_Id As Integer Implements LightSwitchApplication.Table1Item.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(ByVal value As System.Int32)
                Id = value
            End Set
        End Property

        Private Property IImplementation_RowVersion As Byte() Implements LightSwitchApplication.Table1Item.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(ByVal value As System.Byte())
                RowVersion = value
            End Set
        End Property

#End Region

#Region "IEntityImplementation Members"
        Private ReadOnly Property EntityImplementationHost As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host. Until this runs, __host is Nothing and OnPropertyChanged forwards
        ''' nothing; a second call replaces the host.
        ''' </summary>
        Private Sub EntityImplementationInitialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub

        ''' <summary>
        ''' The base notification comes first, then the same name goes to the host if one is set.
        ''' ReportPropertyChanged in the setters leads here.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            If (Not (Me.__host Is Nothing)) Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

        ''' <summary>
        ''' Set only by EntityImplementationInitialize; read by Host and OnPropertyChanged, which
        ''' checks it for Nothing.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost
    End Class
End Namespace
