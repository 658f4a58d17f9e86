Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Internal

Namespace Implementation
''' <summary>
''' Exported to MEF as the shared ITypeMappingProvider, so one instance answers every mapping
''' request. DebuggerNonUserCode makes the debugger step over this class by default.
''' </summary>
<System.Diagnostics.DebuggerNonUserCode()> _
<PartCreationPolicy(CreationPolicy.Shared)> _
<Export(GetType(Microsoft.LightSwitch.Internal.ITypeMappingProvider))> _
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")> _
Public Class __TypeMapping
    Implements Microsoft.LightSwitch.Internal.ITypeMappingProvider

    ''' <summary>
    ''' Maps each entity definition type to the class of the same name in this namespace. A new
    ''' entity needs its own branch here, or its definition gets no implementation type.
    ''' </summary>
    Private Function ITypeMappingProvider_GetImplementationType(ByVal definitionType As System.Type) As System.Type Implements Microsoft.LightSwitch.Internal.ITypeMappingProvider.GetImplementationType
        'Lookup Entities
        If GetType(LightSwitchApplication.Patient).Equals(definitionType) Then
            ' The left side names the definition type through the LightSwitchApplication prefix.
            ' The unqualified name here resolves to the class of the same name in Implementation.
            ' For example, passing GetType(LightSwitchApplication.Patient) returns
            ' GetType(Implementation.Patient).
            Return GetType(Patient)
        End If
        If GetType(LightSwitchApplication.ZipCode).Equals(definitionType) Then
            Return GetType(ZipCode)
        End If
        If GetType(LightSwitchApplication.Country).Equals(definitionType) Then
            Return GetType(Country)
        End If
        If GetType(LightSwitchApplication.Language).Equals(definitionType) Then
            ' Each test is an exact Type.Equals comparison. A subclass of a definition type, or
            ' any unrelated type, matches no branch and reaches the final Nothing.
            Return GetType(Language)
        End If
        If GetType(LightSwitchApplication.Numbers).Equals(definitionType) Then
            Return GetType(Numbers)
        End If
        If GetType(LightSwitchApplication.FreifelderGruppe).Equals(definitionType) Then
            Return GetType(FreifelderGruppe)
        End If
        If GetType(LightSwitchApplication.FreifelderFelder).Equals(definitionType) Then
            ' FreifelderGruppe and FreifelderFelder are separate types, so each one needs its own
            ' branch. A shared name prefix links nothing.
            Return GetType(FreifelderFelder)
        End If
        If GetType(LightSwitchApplication.Garant).Equals(definitionType) Then
            Return GetType(Garant)
        End If
        If GetType(LightSwitchApplication.Mitarbeiter).Equals(definitionType) Then
            Return GetType(Mitarbeiter)
        End If
        If GetType(LightSwitchApplication.MWST).Equals(definitionType) Then
            Return GetType(MWST)
        End If
        If GetType(LightSwitchApplication.MWSTDetail).Equals(definitionType) Then
            ' MWSTDetail is checked apart from MWST. Mapping one of them never covers the other.
            Return GetType(MWSTDetail)
        End If
        If GetType(LightSwitchApplication.Medikamente).Equals(definitionType) Then
            Return GetType(Medikamente)
        End If
        If GetType(LightSwitchApplication.Zahlungskonditionen).Equals(definitionType) Then
            Return GetType(Zahlungskonditionen)
        End If
        If GetType(LightSwitchApplication.TarifSetItem).Equals(definitionType) Then
            Return GetType(TarifSetItem)
        End If
        If GetType(LightSwitchApplication.Subtotal).Equals(definitionType) Then
            Return GetType(Subtotal)
        End If
        If GetType(LightSwitchApplication.TarifChildSetItem).Equals(definitionType) Then
            ' The lookup is a linear chain. A definition type is compared against every earlier
            ' branch before it reaches its own, and a miss is compared against all 32 before
            ' Nothing is returned.
            Return GetType(TarifChildSetItem)
        End If
        If GetType(LightSwitchApplication.Labor).Equals(definitionType) Then
            Return GetType(Labor)
        End If
        If GetType(LightSwitchApplication.LaborChildSetItem).Equals(definitionType) Then
            Return GetType(LaborChildSetItem)
        End If
        If GetType(LightSwitchApplication.Labor01).Equals(definitionType) Then
            ' Labor01 and LaborChild01 each need their own branches. The Labor and
            ' LaborChildSetItem branches above do not cover them.
            Return GetType(Labor01)
        End If
        If GetType(LightSwitchApplication.LaborChild01).Equals(definitionType) Then
            Return GetType(LaborChild01)
        End If
        If GetType(LightSwitchApplication.Tarif01).Equals(definitionType) Then
            Return GetType(Tarif01)
        End If
        If GetType(LightSwitchApplication.TarifChild01).Equals(definitionType) Then
            Return GetType(TarifChild01)
        End If
        If GetType(LightSwitchApplication.ModusTarif).Equals(definitionType) Then
            ' The Modus types follow the same pattern, with one branch for each parent type and
            ' one for each child type.
            Return GetType(ModusTarif)
        End If
        If GetType(LightSwitchApplication.ModusTarifChild).Equals(definitionType) Then
            Return GetType(ModusTarifChild)
        End If
        If GetType(LightSwitchApplication.ModusLabor).Equals(definitionType) Then
            Return GetType(ModusLabor)
        End If
        If GetType(LightSwitchApplication.ModusLaborChild).Equals(definitionType) Then
            Return GetType(ModusLaborChild)
        End If
        If GetType(LightSwitchApplication.ReOffKopf).Equals(definitionType) Then
            Return GetType(ReOffKopf)
        End If
        If GetType(LightSwitchApplication.ReOffPos).Equals(definitionType) Then
            ' ReOffKopf and ReOffPos are mapped independently. If only one of them is listed, the
            ' other falls through to Nothing.
            Return GetType(ReOffPos)
        End If
        If GetType(LightSwitchApplication.Parameter).Equals(definitionType) Then
            ' The right-hand GetType resolves Parameter inside the Implementation namespace. A
            ' class by that name must exist there, or the right-hand name will not refer to an
            ' implementation class.
            Return GetType(Parameter)
        End If
        ' TarifBlock must map here so that TarifBlockDetail.TarifBlock can hold the implementation
        ' type that its setter casts to.
        If GetType(LightSwitchApplication.TarifBlock).Equals(definitionType) Then
            Return GetType(TarifBlock)
        End If
        ' Maps to the class in the service reference file that keeps the detail's foreign key and
        ' its block reference in sync.
        If GetType(LightSwitchApplication.TarifBlockDetail).Equals(definitionType) Then
            Return GetType(TarifBlockDetail)
        End If
        ' Table1Item carries only Id and RowVersion.
        If GetType(LightSwitchApplication.Table1Item).Equals(definitionType) Then
            ' This is the last branch. A definition type added after it must be tested before the
            ' Return Nothing below, or it is never reached.
            Return GetType(Table1Item)
        End If

        ' Any definition type not listed above yields Nothing. Branch order does not matter
        ' because each type matches only one branch.
        Return Nothing

    End Function

End Class
End Namespace
