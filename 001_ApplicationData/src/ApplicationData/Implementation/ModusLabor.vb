' Entity Framework entity for a ModusLabor row. It holds Id, RowVersion, Bezeichnung, an optional
' Versicherung flag and Labor, and reaches related ModusLaborChild and ModusTarif rows through the
' relationship manager. Scalar setters call ReportPropertyChanging and ReportPropertyChanged,
' which feed the object context and end in the OnPropertyChanged override. That override repeats
' each change name to a LightSwitch host once IEntityImplementation.Initialize has stored one. The
' private IImp_ members serve the LightSwitch details interface by delegating to the public
' properties, so both access paths share one notification flow.
Imports System.Data.Objects.DataClasses
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace ApplicationData.Implementation

    '*************************************************************************
    ' Entity ModusLabor
'''<summary>
''' No Metadata Documentation available.
'''</summary>
    <EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="ModusLabor"), _
     Serializable(), _
     System.Diagnostics.DebuggerNonUserCode(), _
     System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0"), _
     DataContract(IsReference:=True)> _
    Public Class ModusLabor
        Inherits EntityObject
        Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation

#Region "Factory Method"

'''<summary>
''' Create a new ModusLabor object.
'''</summary>
'''<param name="id">Initial value of the Id property.</param>
'''<param name="rowVersion">Initial value of the RowVersion property.</param>
'''<param name="bezeichnung">Initial value of the Bezeichnung property.</param>
'''<param name="labor">Initial value of the Labor property.</param>
        Public Shared Function CreateModusLabor(id As Integer, rowVersion As Byte(), bezeichnung As String, labor As Integer) As ModusLabor
            ' Builds a detached instance by assigning through the public setters, so each value
            ' takes the normal notification path. No host exists yet on a new object, so nothing
            ' reaches a host. Versicherung is not a parameter and stays Nothing. Example:
            ' CreateModusLabor(0, rv, "A", 3) reports nothing for Id, because the guard sees 0
            ' equal to the default 0, while the other three setters report unconditionally.
            Dim modusLabor As New ModusLabor()
            modusLabor.Id = id
            modusLabor.RowVersion = rowVersion
            modusLabor.Bezeichnung = bezeichnung
            modusLabor.Labor = labor
            Return modusLabor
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
                ' Reports only a real change of the key. Entity Framework rejects changes to key
                ' members of a tracked entity, so the guard lets the same key be assigned again
                ' harmlessly: setting 7 over 7 does nothing, while 7 to 8 reports.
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
                ' Unlike Id, this setter and the ones below report even when the same value is
                ' assigned again.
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
        Public Property Bezeichnung() As String
            Get
                Return _Bezeichnung
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("Bezeichnung")
                _Bezeichnung = value
                ReportPropertyChanged("Bezeichnung")
            End Set
        End Property
        Private _Bezeichnung As String

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
         DataMember()> _
        Public Property Versicherung() As Nullable(Of Boolean)
            Get
                ' Versicherung is the only nullable scalar of this entity (IsNullable:=True).
                ' Nothing is a valid stored state, and a new instance holds it until a value is
                ' set.
                Return _Versicherung
            End Get
            Set(ByVal value As Nullable(Of Boolean))
                ReportPropertyChanging("Versicherung")
                _Versicherung = value
                ReportPropertyChanged("Versicherung")
            End Set
        End Property
        Private _Versicherung As Nullable(Of Boolean)

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), _
         DataMember()> _
        Public Property Labor() As Integer
            Get
                Return _Labor
            End Get
            Set(ByVal value As Integer)
                ReportPropertyChanging("Labor")
                _Labor = value
                ReportPropertyChanged("Labor")
            End Set
        End Property
        Private _Labor As Integer

#End Region
#Region "Navigation Properties"

'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ModusLaborChild_ModusLabor", "ModusLaborChild"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ModusLaborChildCollection() As EntityCollection(Of ModusLaborChild)
            Get
                ' No field backs this collection; each read asks the relationship manager for the
                ' ModusLaborChild end of the ModusLaborChild_ModusLabor association.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ModusLaborChild)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLaborChild")
            End Get
            Set(ByVal value As EntityCollection(Of ModusLaborChild))
                ' Assigning Nothing is ignored and the existing collection stays. A non-null value
                ' goes to InitializeRelatedCollection.
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ModusLaborChild)("LightSwitchApplication.ModusLaborChild_ModusLabor", "ModusLaborChild", value)
                End If
            End Set
        End Property


'''<summary>
''' No Metadata Documentation available.
'''</summary>
        <EdmRelationshipNavigationProperty("LightSwitchApplication", "ModusTarif_ModusLabor", "ModusTarif"), _
         XmlIgnore(), _
         SoapIgnore(), _
         DataMember()> _
        Public Property ModusTarifCollection() As EntityCollection(Of ModusTarif)
            Get
                ' This is the ModusTarif end of ModusTarif_ModusLabor, whose other end is
                ' ModusTarif.ModusLabor.
                Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ModusTarif)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusTarif")
            End Get
            Set(ByVal value As EntityCollection(Of ModusTarif))
                If value IsNot Nothing Then
                    DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ModusTarif)("LightSwitchApplication.ModusTarif_ModusLabor", "ModusTarif", value)
                End If
            End Set
        End Property


#End Region

#Region "Details Impl"

	''' <summary>
	''' Each IImp_ property forwards to the public property, so writes through the details interface
	''' get the Id guard and the same change reporting.
	''' </summary>
	Private Property IImp_Id As Integer Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Id
		Get
			Return Id
		End Get
		Set
			Id = value
		End Set
	End Property

	Private Property IImp_RowVersion As Byte() Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.RowVersion
		Get
			Return RowVersion
		End Get
		Set
			RowVersion = value
		End Set
	End Property

	Private Property IImp_Bezeichnung As String Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Bezeichnung
		Get
			Return Bezeichnung
		End Get
		Set
			Bezeichnung = value
		End Set
	End Property

	Private Property IImp_Versicherung As Nullable(Of Boolean) Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Versicherung
		Get
			Return Versicherung
		End Get
		Set
			Versicherung = value
		End Set
	End Property

	Private Property IImp_Labor As Integer Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.Labor
		Get
			Return Me.Labor
		End Get
		Set
			Me.Labor = value
		End Set
	End Property

	''' <summary>
	''' The interface sees related rows only as a read-only, non-generic IEnumerable. It can
	''' enumerate the rows but cannot replace the collection.
	''' </summary>
	Private ReadOnly Property IImp_ModusLaborChildCollection As System.Collections.IEnumerable Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.ModusLaborChildCollection
		Get
			Return ModusLaborChildCollection
		End Get
	End Property

	Private ReadOnly Property IImp_ModusTarifCollection As System.Collections.IEnumerable Implements LightSwitchApplication.ModusLabor.DetailsClass.IImplementation.ModusTarifCollection
		Get
			Return ModusTarifCollection
		End Get
	End Property

#End Region

#Region "IEntityImplementation"

	''' <summary>
	''' Stays Nothing until Initialize runs. Every forwarding site checks it before use.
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
	''' The base runs first, and then the host gets the same property name. Changes made before
	''' Initialize, such as those made by the factory, reach only the base and are never replayed to
	''' the host.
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
