Imports System.Collections.Generic
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Client
Imports Microsoft.LightSwitch.Presentation
Imports Microsoft.LightSwitch.Presentation.Extensions


Public NotInheritable Partial Class FrmReOffDesigner

    Private Sub FrmReOffDesigner_InitializeDataWorkspace(saveChangesTo As List(Of IDataService))

    End Sub

End Class
