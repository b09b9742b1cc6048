' Declares the server application context by closing the LightSwitch generic
' ServerApplicationContext over itself, Application and DataWorkspace, and adds no members of its
' own.
Imports Microsoft.LightSwitch.Details.Framework.Server
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Framework.Server
Imports Microsoft.LightSwitch.Framework
Imports System.ComponentModel.Composition
Imports System.Diagnostics.CodeAnalysis
Imports System.Linq.Expressions
Imports System.Security
Imports System.Security.AccessControl
Imports System.Security.Claims
Imports System
''' <summary>
''' Because the class is NotInheritable, the self-referencing first type argument always names
''' exactly this class.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public NotInheritable Class ServerApplicationContext
    Inherits Global.Microsoft.LightSwitch.Framework.Server.ServerApplicationContext(Of ServerApplicationContext, Application, DataWorkspace)

End Class
