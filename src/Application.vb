Imports Microsoft.LightSwitch.Details.Framework.Server
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Framework.Server
Imports Microsoft.LightSwitch.Framework
Imports System.ComponentModel
Imports System.ComponentModel.Composition
Imports System.Diagnostics.CodeAnalysis
Imports System.Linq.Expressions
Imports System.Security
Imports System.Security.AccessControl
Imports System.Security.Claims
Imports System
''' <summary>
''' Server-side application object, typed over its DetailsClass and DataWorkspace.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
Public NotInheritable Class Application
    Inherits Global.Microsoft.LightSwitch.Framework.Server.ServerApplication(Of Application, Application.DetailsClass, DataWorkspace)

    ''' <summary>
    ''' Hidden from editor listings. Both arguments go unchanged to the base.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Public Sub New(applicationDefinition As Global.Microsoft.LightSwitch.Model.IServiceApplicationDefinition, logicDispatcher As Global.Microsoft.LightSwitch.Threading.IDispatcher)
        ' No setup of its own happens here. The only application-specific hook shown is the
        ' callback handed to the Entry in DetailsClass's shared constructor.
        MyBase.New(applicationDefinition, logicDispatcher)
    End Sub

    ''' <summary>
    ''' Shadows the base Current so callers get Application directly. CType throws
    ''' InvalidCastException if the current instance is another type.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Public Shared Shadows ReadOnly Property Current As Application
        Get
            ' Reads Current from the two-argument ServerApplication(Of Application, DetailsClass)
            ' base, not the three-argument base this class inherits, and narrows it to
            ' Application. If no instance is current and the base returns Nothing, CType passes
            ' Nothing through without throwing, so callers still need a null check.
            Return CType(Global.Microsoft.LightSwitch.Framework.Server.ServerApplication(Of Application, Application.DetailsClass).Current, Application)
        End Get
    End Property

    ''' <summary>
    ''' The five type arguments bind these details to Application and to the three nested sets
    ''' below. That binding is what lets the shadowing Properties, Commands and Methods properties
    ''' return those nested types instead of the base's general ones.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
    <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <Global.System.Diagnostics.DebuggerNonUserCode>
    Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationDetails(Of Application, DetailsClass, DetailsClass.PropertySet, DetailsClass.CommandSet, DetailsClass.MethodSet)

        ''' <summary>
        ''' Assigned only in the shared constructor and ReadOnly afterwards, so there is one Entry
        ''' for the whole type rather than one per details instance. It is hidden from debugger
        ''' variable windows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __ApplicationEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of Application, Application.DetailsClass).Entry

        ''' <summary>
        ''' Runs once, before DetailsClass is first used, and registers __Application_Initialized as
        ''' the initialization callback.
        ''' </summary>
        Shared Sub New()
            ' AddressOf builds the Action(Of Application) from a Private Shared method, so the
            ' Entry can call it without the method being visible outside the class. The method
            ' must keep a single Application parameter, or this delegate creation no longer
            ' compiles.
            __ApplicationEntry = New Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationDetails(Of Application, Application.DetailsClass).Entry(New Global.System.Action(Of Application)(AddressOf __Application_Initialized))
        End Sub

        ''' <summary>
        ''' Left empty, so initialization adds nothing beyond the base.
        ''' </summary>
        Private Shared Sub __Application_Initialized(app As Application)
        End Sub

        ''' <summary>
        ''' Shadows to give typed access; the object is the one the base already holds.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As Application.DetailsClass.PropertySet
            Get
                ' Shadows, unlike Overrides, is chosen by the declared type of the reference. Code
                ' that holds this object through a base-class variable still sees the base
                ' property and its wider type, and only references typed as DetailsClass get
                ' PropertySet.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Properties, with CommandSet taken from the fourth generic argument of
        ''' the base.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Application.DetailsClass.CommandSet
            Get
                ' Returns the base's existing command set, so no second set is created per call.
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same shadowing pattern, with MethodSet taken from the fifth generic argument of the
        ''' base.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Application.DetailsClass.MethodSet
            Get
                ' Returns the base's existing method set, so any access through DetailsClass and
                ' through the base reaches the same object.
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Empty because the application declares no properties of its own; commands and methods
        ''' below follow the same rule.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationPropertySet(Of Application, DetailsClass)

        End Class

        ''' <summary>
        ''' Declares no commands, so everything it exposes comes from ServerApplicationCommandSet.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class CommandSet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationCommandSet(Of Application, DetailsClass)

        End Class

        ''' <summary>
        ''' Declares no methods, so everything it exposes comes from ServerApplicationMethodSet.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class MethodSet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Server.ServerApplicationMethodSet(Of Application, DetailsClass)

        End Class

        ''' <summary>
        ''' Empty holders with nothing to describe.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Friend NotInheritable Class PropertySetProperties
        End Class

        ''' <summary>
        ''' Friend limits it to this assembly, and with no members and NotInheritable it carries no
        ''' state.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Friend NotInheritable Class CommandSetProperties
        End Class

        ''' <summary>
        ''' Like CommandSetProperties, this is a Friend, sealed, memberless class whose access stays
        ''' inside this assembly.
        ''' </summary>
        <Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>
        <Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <Global.System.Diagnostics.DebuggerNonUserCode>
        Friend NotInheritable Class MethodSetProperties
        End Class

    End Class

End Class
