Namespace LightSwitchApplication

    ''' <summary>
    ''' The server's ApplicationData data service. The save pipeline hands each added entity to the Inserting handler of
    ''' its entity set before the entity is stored.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "11.0.0.0")>
    Partial Public Class ApplicationDataService
        Inherits ApplicationData

        Public Sub New()
            MyBase.New()
        End Sub

        Private ReadOnly Property DataWorkspace As DataWorkspace
            Get
                Return CType(Me.Details.DataWorkspace, DataWorkspace)
            End Get
        End Property

        Protected Overrides Sub OnInserting(entitySetName As String, entity As Object)
            Select Case entitySetName
                Case "PatientSet"
                    Me.PatientSet_Inserting(DirectCast(entity, Patient))
                Case "GarantSet"
                    Me.GarantSet_Inserting(DirectCast(entity, Garant))
                Case "MitarbeiterSet"
                    Me.MitarbeiterSet_Inserting(DirectCast(entity, Mitarbeiter))
                Case "MedikamenteSet"
                    Me.MedikamenteSet_Inserting(DirectCast(entity, Medikamente))
                Case "ReOffKopfSet"
                    Me.ReOffKopfSet_Inserting(DirectCast(entity, ReOffKopf))
            End Select
        End Sub
    End Class

End Namespace
