' Entity Framework entity for a child row of ModusLabor. It holds a decimal Tp_Wert, a Tp_Datum
' date, the integer ModusLaborChild_ModusLabor, and a ModusLabor navigation reference over the
' ModusLaborChild_ModusLabor association. Scalar setters report to the change tracker and, through
' the OnPropertyChanged override, to the LightSwitch host once Initialize has stored one. A change
' of the integer, or of the reference made through the details interface, also raises "ModusLabor"
' on the host. The IImp_ members delegate to the public properties, so both paths share this flow.
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ApplicationData.Implementation

    '*************************************************************************
    ' Entity ModusLaborChild
'''<summary>
''' No Metadata Documentation available.
'''</summary>
    <EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="ModusLaborChild"), _
     Serializable(), _
     System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DataContract(IsReference:=True)> _
    Public Class ModusLaborChild
        Inherits EntityObject
        Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation

#Region "Factory Method"

'''<summary>
''' Create a new ModusLaborChild object.
'''</summary>
'''<param name="id">Initial value of the Id property.</param>
'''<param name="rowVersion">Initial value of the RowVersion property.</param>
'''<param name="tp_Wert">Initial value of the Tp_Wert property.</param>
'''<param name="tp_Datum">Initial value of the Tp_Datum property.</param>
'''<param name="modusLaborChild_ModusLabor">Initial value of the ModusLaborChild_ModusLabor property.</param>
        Public Shared Function CreateModusLaborChild(id As Integer, rowVersion As Byte(), tp_Wert As Decimal, tp_Datum As Date, modusLaborChild_ModusLabor As Integer) As ModusLaborChild
            ' Fills a detached instance through the setters. The integer is set last and calls
            ' OnModusLaborChild_ModusLaborChanged, which does nothing here because there is no
            ' host yet. The ModusLabor reference itself is not set by this method.
            Dim modusLaborChild As New ModusLaborChild()
            modusLaborChild.Id = id
            modusLaborChild.RowVersion = rowVersion
            modusLaborChild.Tp_Wert = tp_Wert
            modusLaborChild.Tp_Datum = tp_Datum
            modusLaborChild.ModusLaborChild_ModusLabor = modusLaborChild_ModusLabor
            Return modusLaborChild
        End Function

#End Region
#Region "Primitive Properties"

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
         DataMember()> _
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set(ByVal value As Integer)
                ' Key guard: an equal value, including 0 on a new instance, skips reporting, so
                ' the key is never reported as changed to itself.
                If (_Id <> value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        Private _Id As Integer

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property RowVersion() As Byte()
            Get
                Return StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(ByVal value As Byte())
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
        Public Property Tp_Wert() As Decimal
            Get
                Return _Tp_Wert
            End Get
            Set(ByVal value As Decimal)
                ReportPropertyChanging("Tp_Wert")
                _Tp_Wert = value
                ReportPropertyChanged("Tp_Wert")
            End Set
        End Property
        Private _Tp_Wert As Decimal

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Tp_Datum() As Date
            Get
                Return _Tp_Datum
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("Tp_Datum")
                _Tp_Datum = value
                ReportPropertyChanged("Tp_Datum")
            End Set
        End Property
        Private _Tp_Datum As Date

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property ModusLaborChild_ModusLabor() As Integer
            Get
                Return _ModusLaborChild_ModusLabor
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("ModusLaborChild_ModusLabor")
                _ModusLaborChild_ModusLabor = value
                ReportPropertyChanged("ModusLaborChild_ModusLabor")
                ' With a host attached, one assignment yields two host notifications in this
                ' order: "ModusLaborChild_ModusLabor" through ReportPropertyChanged and
                ' OnPropertyChanged, then "ModusLabor". Both come after the new value is stored.
                Me.OnModusLaborChild_ModusLaborChanged()
            End Set
        End Property
        Private _ModusLaborChild_ModusLabor As Integer

#End Region
#Region "Navigation Properties"

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ModusLaborChild_ModusLabor", "ModusLabor"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ModusLabor() As ModusLabor
            Get
                ' Value is Nothing when no parent is related or loaded. The setter assigns Value
                ' on the same EntityReference and itself calls neither ReportPropertyChanged nor
                ' the host.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLabor").Value
            End Get
            Set(ByVal value As ModusLabor)
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLabor").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Exposes the EntityReference object rather than its Value. BrowsableAttribute(False)
        ''' keeps it out of designers and property grids.
        ''' </summary>
        <BrowsableAttribute(False), _
         DataMemberAttribute()> _
        Public Property ModusLaborReference() As EntityReference(Of ModusLabor)
            Get
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLabor")
            End Get
            Set(ByVal value As EntityReference(Of ModusLabor))
                ' Assigning Nothing is ignored. A non-null reference goes to
                ' InitializeRelatedReference.
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ModusLabor)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLabor", value)
                End If
            End Set
        End Property

#End Region

#Region "Details Impl"

	Private Property IImp_Id As Integer Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Id
		Get
			Return Id
		End Get
		Set
			Id = value
		End Set
	End Property

	Private Property IImp_RowVersion As Byte() Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.RowVersion
		Get
			Return RowVersion
		End Get
		Set
			RowVersion = value
		End Set
	End Property

	Private Property IImp_Tp_Wert As Decimal Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Tp_Wert
		Get
			Return Tp_Wert
		End Get
		Set
			Tp_Wert = value
		End Set
	End Property

	Private Property IImp_Tp_Datum As Date Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.Tp_Datum
		Get
			Return Tp_Datum
		End Get
		Set
			Tp_Datum = value
		End Set
	End Property

	Private Property IImp_ModusLabor As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.ModusLaborChild.DetailsClass.IImplementation.ModusLabor
		Get
			Return Me.ModusLabor
		End Get
		Set
			' DirectCast accepts a ModusLabor or Nothing. Nothing clears the parent, and any other
			' IEntityImplementation throws InvalidCastException before the reference changes.
			Me.ModusLabor = DirectCast(value, ModusLabor)
            ' The public ModusLabor setter does not notify the host, so without this raise a
            ' parent change made through the details interface would go unseen by the host.
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("ModusLabor")
            End If
		End Set
	End Property

    ''' <summary>
    ''' Called only by the integer's setter. It maps that change onto the "ModusLabor" name the host
    ''' uses for the navigation.
    ''' </summary>
    Private Sub OnModusLaborChild_ModusLaborChanged()
        If __host IsNot Nothing Then
            __host.RaisePropertyChanged("ModusLabor")
        End If
    End Sub

#End Region

#Region "IEntityImplementation"

	''' <summary>
	''' Nothing until Initialize. Both the direct raises above and the OnPropertyChanged forwarding
	''' check it first.
	''' </summary>
	Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

	Private ReadOnly Property IEntityImplementation_Host As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
		Get
			Return __host
		End Get
	End Property

	Private Sub IEntityImplementation_Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
		__host = host
	End Sub

	''' <summary>
	''' Base first, host second. Before Initialize only the base runs.
	''' </summary>
	Protected Overrides Sub OnPropertyChanged(propertyName As String)
		MyBase.OnPropertyChanged(propertyName)
		If __host IsNot Nothing Then
			__host.RaisePropertyChanged(propertyName)
		End If
	End Sub 

#End Region

    End Class

End Namespace
