' Declares the storage contract behind the Patient entity. The nested DetailsClass passes
' IImplementation to EntityDetails as a type argument, which ties the details layer to the set of
' properties declared here. Patient itself inherits EntityObject parameterized with that same
' DetailsClass, so entity, details and implementation contract are linked only through these
' generic arguments. The file holds declarations only, with no logic or shared state.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

Partial Public NotInheritable Class Patient
    Inherits EntityObject(Of Patient, Patient.DetailsClass)

    Partial Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Patient, Patient.DetailsClass, Patient.DetailsClass.IImplementation, Patient.DetailsClass.PropertySet, EntityCommandSet(Of Patient, Patient.DetailsClass), EntityMethodSet(Of Patient, Patient.DetailsClass))

        ''' <summary>
        ''' Inherits IEntityImplementation, so any implementer is usable wherever the base entity
        ''' implementation type is expected, including as a value of the reference properties
        ''' further down.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Id and Pat_id are plain Integer, so they can never be Nothing and read as 0 until
            ''' assigned. RowVersion is an array and may be Nothing.
            ''' </summary>
            Property Id() As Integer
            Property RowVersion() As Byte()
            Property Pat_id() As Integer

            Property Anrede() As String
            Property Titel() As String
            Property Briefanrede() As String
            Property Nachname() As String
            Property Vorname() As String
            Property Adresse() As String
            Property Adresse1() As String
            Property Tel_Privat() As String
            Property Tel_Geschäft() As String
            Property Fax() As String
            Property Handy() As String
            Property Email() As String
            ''' <summary>
            ''' The Date?, Boolean? and Integer? members are nullable, so an unset value is Nothing
            ''' rather than a default such as 0 or False. Callers must check HasValue before reading
            ''' Value.
            ''' </summary>
            Property Geb_Datum() As Date?
            Property Beruf() As String
            Property Soz_Vers_Nr() As String
            Property Diangnose1() As String
            Property Diagnose2() As String
            Property Diagnose3() As String
            Property Diagnose4() As String
            ''' <summary>
            ''' Being Boolean?, these flags have three states, True, False or Nothing. Code that
            ''' treats Nothing as False has to do so explicitly.
            ''' </summary>
            Property Exitus() As Boolean?
            Property Eltern_Adresse_Verwenden() As Boolean?
            Property e_Anrede() As String
            Property e_Titel() As String
            Property e_Briefanrede() As String
            Property e_Vorname() As String
            Property e_Name() As String
            Property e_Adresse() As String
            Property e_Adresse1() As String
            Property e_Tel_Privat() As String
            Property e_Tel_Ges() As String
            Property e_Fax() As String
            Property e_Handy() As String
            Property e_Email() As String
            Property Recall_Datum() As Date?
            Property Recall_Zeit() As String
            Property Recall_Typ() As String
            ''' <summary>
            ''' The Recall counts and intervals are nullable integers, so arithmetic on them yields
            ''' Nothing when either operand has no value.
            ''' </summary>
            Property Recall_Periode_in_Tagen() As Integer?
            Property Recall_wie_oft() As Integer?
            Property Recall_letzter_Termin() As Date?
            Property Recall_wie() As Integer?
            Property ag_Anrede() As String
            Property ag_Titel() As String
            Property ag_Briefanrede() As String
            Property ag_Name() As String
            Property ag_vorname() As String
            Property ag_Adresse() As String
            Property ag_Adresse1() As String
            Property ag_Tel1() As String
            Property ag_Tel2() As String
            Property ag_Fax() As String
            Property ag_Handy() As String
            Property ag_Email() As String
            Property Frei1() As String
            Property Frei2() As String
            Property Frei3() As String
            Property Frei4() As String
            Property Frei5() As String
            Property Frei6() As String
            Property Frei7() As String
            Property Frei8() As String
            Property Frei9() As String
            Property Frei10() As String
            Property Frei11() As String
            Property Frei12() As String

#Region "Reference Properties"
            ''' <summary>
            ''' The references are typed as the base IEntityImplementation rather than as concrete
            ''' entity types. A caller has to cast to reach a related entity's own members.
            ''' </summary>
            Property PlzOrt() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property e_plzOrt() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property Ag_PlzOrt() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property Land() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property e_Land() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property ag_Land() As Microsoft.LightSwitch.Internal.IEntityImplementation
            Property Numbers() As Microsoft.LightSwitch.Internal.IEntityImplementation
#End Region

            ''' <summary>
            ''' The collection has only a getter and is exposed as non-generic IEnumerable. Its
            ''' items come back as Object and must be cast by the consumer.
            ''' </summary>
            ReadOnly Property ReOffKopfCollection() As System.Collections.IEnumerable

        End Interface

    End Class

End Class
