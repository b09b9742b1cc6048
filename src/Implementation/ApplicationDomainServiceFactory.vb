Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.ServerGenerated
Imports Microsoft.LightSwitch.ServerGenerated.Implementation
Imports Microsoft.LightSwitch.Threading
Imports System.ComponentModel
Imports System.ComponentModel.Composition

Namespace Implementation
    ''' <summary>
    ''' Provides a mechanism for creating an Application.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Export(GetType(IServerApplicationFactory))>
    <PartCreationPolicy(CreationPolicy.Shared)>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public NotInheritable Class ApplicationFactory
        Inherits ServerApplicationFactory

        ''' <summary>
        ''' Provides a factory method for creating a new instance of <see cref="Application" />.
        ''' </summary>
        ''' <param name="applicationDefinition">The application definition type.</param>
        ''' <param name="logicDispatcher">The dispatcher passed to the application.</param>
        Protected Overrides Function CreateApplication(ByVal applicationDefinition As IServiceApplicationDefinition, ByVal logicDispatcher As IDispatcher) As IServerApplication
            ' Each call builds a new Application from the given definition and dispatcher. The
            ' Shared creation policy means one factory instance per MEF container, not one
            ' Application.
            Return New Application(applicationDefinition, logicDispatcher)
        End Function

        ''' <summary>
        ''' Creates an instance of <see cref="ServerApplicationContext" />.
        ''' </summary>
        Public Overrides Function CreateContext() As Global.Microsoft.LightSwitch.Server.IServerApplicationContext
            ' Returns a new context on every call; nothing is cached here.
            Return New ServerApplicationContext()
        End Function
    End Class

    ''' <summary>
    ''' Provides a server module factory for the LightSwitchServiceApplication service application.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>
    <Export(GetType(IModuleFactory))>
    <PartCreationPolicy(CreationPolicy.Shared)>
    <Global.Microsoft.LightSwitch.Framework.Base.ModuleFactoryAttribute("LightSwitchServiceApplication")>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public NotInheritable Class ModuleFactory
        Inherits Global.Microsoft.LightSwitch.Framework.Base.ModuleFactory

        ''' <summary>
        ''' Returns the singleton module instance for the specified module definition.
        ''' </summary>
        ''' <param name="moduleDefinition">The module definition.</param>
        Public Overrides Function GetModule(moduleDefinition As IModuleDefinition) As IModule
            ' moduleDefinition is ignored, and every request gets Application.Current, so this
            ' factory never creates a module. The ModuleFactoryAttribute binds it to
            ' "LightSwitchServiceApplication".
            Return Application.Current
        End Function
    End Class
End Namespace
