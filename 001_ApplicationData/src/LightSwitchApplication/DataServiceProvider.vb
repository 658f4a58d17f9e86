Option Strict On
Option Explicit On


Imports System.ComponentModel.Composition
Imports System.ServiceModel.DomainServices.Server
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Server.Internal

Namespace LightSwitchApplication

End Namespace

Namespace LightSwitchApplication.Implementation

End Namespace
