Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.ServerGenerated.Implementation

Namespace Implementation
    ''' <summary>
    ''' Provides the server data service implementation for the ApplicationData data source.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class ApplicationDataDataService
        Inherits DataService(Of ApplicationData)

        ''' <summary>
        ''' Provides the ApplicationData data service of the data workspace.
        ''' </summary>
        Protected Overrides Function GetDataService(ByVal workspace As IDataWorkspace) As IDataService
            ' CType throws InvalidCastException when the workspace is not a DataWorkspace. A
            ' Nothing workspace fails with NullReferenceException on the member access.
            Return (CType(workspace, DataWorkspace)).ApplicationData
        End Function
    End Class
End Namespace
