' Maps each entity definition type to the concrete class that implements it in the
' Global.ApplicationData.Implementation namespace. A single lookup method runs the definition type
' through a fixed chain of exact type comparisons and returns the first match. Any type not in the
' chain gets Nothing. The class is exported as ITypeMappingProvider with a shared creation policy,
' and it keeps no state, so one instance can answer every lookup.
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.ServerGenerated

Namespace LightSwitchApplication.Implementation
    ''' <summary>
    ''' One shared instance is enough because the mapping is fixed and the class holds no fields.
    ''' </summary>
    <PartCreationPolicy(CreationPolicy.Shared)>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    <Export(GetType(ITypeMappingProvider))>
    Public Class __TypeMapping
        Implements ITypeMappingProvider

        ''' <summary>
        ''' The method is Private but implements the interface member, so callers reach it only
        ''' through an ITypeMappingProvider reference. Each definition and implementation pair
        ''' shares a simple name. The Global.ApplicationData.Implementation prefix is what selects
        ''' the implementation class, because the unqualified name would resolve to the definition
        ''' type in scope.
        ''' </summary>
        Private Function GetImplementationType(ByVal definitionType As System.Type) As System.Type Implements ITypeMappingProvider.GetImplementationType
            ' Type.Equals needs exact identity, so a subclass of a listed type does not match. A
            ' Nothing argument makes every comparison False and reaches the final Return Nothing.
            ' All 32 listed types are distinct, so at most one test can succeed and the order of
            ' the tests does not change the result.
            If (GetType(Patient).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Patient)
            End If
            If (GetType(ZipCode).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ZipCode)
            End If
            If (GetType(Country).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Country)
            End If
            If (GetType(Language).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Language)
            End If
            If (GetType(Numbers).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Numbers)
            End If
            If (GetType(FreifelderGruppe).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.FreifelderGruppe)
            End If
            If (GetType(FreifelderFelder).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.FreifelderFelder)
            End If
            If (GetType(Garant).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Garant)
            End If
            If (GetType(Mitarbeiter).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Mitarbeiter)
            End If
            If (GetType(MWST).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.MWST)
            End If
            If (GetType(MWSTDetail).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.MWSTDetail)
            End If
            If (GetType(Medikamente).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Medikamente)
            End If
            If (GetType(Zahlungskonditionen).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Zahlungskonditionen)
            End If
            ' For example, GetType(TarifSetItem) fails the first thirteen tests and returns
            ' Implementation.TarifSetItem at the fourteenth.
            If (GetType(TarifSetItem).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.TarifSetItem)
            End If
            If (GetType(Subtotal).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Subtotal)
            End If
            If (GetType(TarifChildSetItem).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.TarifChildSetItem)
            End If
            If (GetType(Labor).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Labor)
            End If
            If (GetType(LaborChildSetItem).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.LaborChildSetItem)
            End If
            ' The numbered variants such as Labor01 and LaborChild01 are separate definition
            ' types. Each needs its own entry and does not fall back to Labor or
            ' LaborChildSetItem.
            If (GetType(Labor01).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Labor01)
            End If
            If (GetType(LaborChild01).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.LaborChild01)
            End If
            If (GetType(Tarif01).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Tarif01)
            End If
            If (GetType(TarifChild01).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.TarifChild01)
            End If
            If (GetType(ModusTarif).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ModusTarif)
            End If
            If (GetType(ModusTarifChild).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ModusTarifChild)
            End If
            If (GetType(ModusLabor).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ModusLabor)
            End If
            If (GetType(ModusLaborChild).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ModusLaborChild)
            End If
            If (GetType(ReOffKopf).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ReOffKopf)
            End If
            If (GetType(ReOffPos).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.ReOffPos)
            End If
            If (GetType(Parameter).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Parameter)
            End If
            If (GetType(TarifBlock).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.TarifBlock)
            End If
            If (GetType(TarifBlockDetail).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.TarifBlockDetail)
            End If
            ' A new entity type needs its own pair added before the final return. Without one,
            ' lookups for that type come back as Nothing.
            If (GetType(Table1Item).Equals(definitionType)) Then
                Return GetType(Global.ApplicationData.Implementation.Table1Item)
            End If
            ' This is reached for Nothing and for every type the chain does not list, after all 32
            ' comparisons have been tried.
            Return Nothing
        End Function
    End Class
End Namespace
