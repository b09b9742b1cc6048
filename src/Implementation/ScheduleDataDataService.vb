Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.ServerGenerated
Imports Microsoft.LightSwitch.ServerGenerated.Implementation

Namespace Implementation
    ''' <summary>
    ''' Provides the server data service implementation for the ScheduleData data source.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class ScheduleDataDataService
        Inherits DataService(Of ScheduleData)

        ''' <summary>
        ''' Provides the ScheduleData data service of the data workspace.
        ''' </summary>
        Protected Overrides Function GetDataService(ByVal workspace As IDataWorkspace) As IDataService
            ' Same cast rule as ApplicationDataDataService: any workspace other than a
            ' DataWorkspace throws, and Nothing fails on the member access.
            Return (CType(workspace, DataWorkspace)).ScheduleData
        End Function
    End Class
End Namespace
