Option Strict On
Option Explicit On

Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Server.Internal

Namespace ApplicationData.Implementation

End Namespace
