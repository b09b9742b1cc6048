''' <summary>
''' The application's data workspace: its two data services, each made once per workspace.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public NotInheritable Class DataWorkspace
    Inherits Global.Microsoft.LightSwitch.Framework.Base.DataWorkspaceBase

    Public ReadOnly Property ApplicationData As ApplicationData
        Get
            Return MyBase.GetDataService(Of ApplicationData)()
        End Get
    End Property

    Public ReadOnly Property ScheduleData As ScheduleData
        Get
            Return MyBase.GetDataService(Of ScheduleData)()
        End Get
    End Property

End Class
