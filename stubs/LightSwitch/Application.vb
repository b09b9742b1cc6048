' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): the application, its contexts, the
' factories the application exports, and the definition through which the host hands those exports over.
' Sign-in is not rebuilt: the current user is the identity the process runs under.
Imports System.ComponentModel.Composition.Hosting
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Threading

Namespace Microsoft.LightSwitch.Model
    ''' <summary>What the host hands the application: the application's MEF exports.</summary>
    Public NotInheritable Class ServiceApplicationDefinition
        Implements IServiceApplicationDefinition

        Friend ReadOnly DataServiceFactories As List(Of IDataServiceFactory)
        Friend ReadOnly TypeMappings As List(Of ITypeMappingProvider)

        Public Sub New(exports As ExportProvider)
            DataServiceFactories = exports.GetExportedValues(Of IDataServiceFactory)().ToList()
            TypeMappings = exports.GetExportedValues(Of ITypeMappingProvider)().ToList()
        End Sub
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Base
    ''' <summary>The running application and what it was started with.</summary>
    Friend NotInheritable Class Runtime
        Friend Shared CurrentApplication As Object
        Friend Shared Definition As ServiceApplicationDefinition

        Friend Shared Function ImplementationType(outerType As Type) As Type
            For Each mapping In Definition.TypeMappings
                Dim result = mapping.GetImplementationType(outerType)
                If result IsNot Nothing Then Return result
            Next
            Throw New InvalidOperationException("No implementation type for " & outerType.FullName & ".")
        End Function

        ''' <summary>
        ''' Finds the application's server data service that serves this data service of the workspace, and has
        ''' the factory make its implementation.
        ''' </summary>
        Friend Shared Function CreateImplementation(dataService As IDataService, workspace As IDataWorkspace) As IDataServiceImplementation
            For Each factory In Definition.DataServiceFactories
                For Each type In factory.GetType().Assembly.GetTypes()
                    If type.IsAbstract OrElse Not IsServerDataService(type) Then Continue For
                    Dim server = factory.CreateDataService(type)
                    If DirectCast(server, Global.Microsoft.LightSwitch.ServerGenerated.Implementation.IServerDataService).Serve(workspace) Is dataService Then
                        Return factory.CreateDataServiceImplementation(server)
                    End If
                Next
            Next
            Throw New InvalidOperationException("No server data service serves " & dataService.GetType().FullName & ".")
        End Function

        Private Shared Function IsServerDataService(type As Type) As Boolean
            Do While type IsNot Nothing
                If type.IsGenericType AndAlso type.GetGenericTypeDefinition() Is GetType(Global.Microsoft.LightSwitch.ServerGenerated.Implementation.DataService(Of )) Then Return True
                type = type.BaseType
            Loop
            Return False
        End Function
    End Class

    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class ModuleFactoryAttribute
        Inherits Attribute

        Public Sub New(name As String)
        End Sub
    End Class

    Public MustInherit Class ModuleFactory
        Implements IModuleFactory

        Public MustOverride Function GetModule(moduleDefinition As IModuleDefinition) As IModule Implements IModuleFactory.GetModule
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Server
    ''' <summary>A user as the application knows it.</summary>
    Public NotInheritable Class PersonInfo
        Public ReadOnly Property Id As String

        Friend Sub New(id As String)
            Me.Id = id
        End Sub
    End Class

    Friend NotInheritable Class PersonInfoFactory
        Implements IPersonInfoFactory

        Public Function ResolvePerson(userName As String) As PersonInfo Implements IPersonInfoFactory.ResolvePerson
            Return If(userName Is Nothing, Nothing, New PersonInfo(userName))
        End Function
    End Class

    Public Class ServerApplication(Of TApplication, TDetails)
        Implements IServerApplication, IModule

        Private ReadOnly _details As TDetails

        ''' <summary>Starts the application: it becomes Current, and its Initialized callback runs.</summary>
        Friend Sub New(applicationDefinition As IServiceApplicationDefinition)
            Global.Microsoft.LightSwitch.Framework.Base.Runtime.Definition = DirectCast(applicationDefinition, ServiceApplicationDefinition)
            Global.Microsoft.LightSwitch.Framework.Base.Runtime.CurrentApplication = Me
            _details = Activator.CreateInstance(Of TDetails)()
            Dim entry = Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of TApplication, TDetails).Entry.Registered
            If entry IsNot Nothing Then entry.Initialized(DirectCast(CObj(Me), TApplication))
        End Sub

        Public Shared ReadOnly Property Current As TApplication
            Get
                Return DirectCast(Global.Microsoft.LightSwitch.Framework.Base.Runtime.CurrentApplication, TApplication)
            End Get
        End Property

        Public Function GetPersonInfoFactory() As IPersonInfoFactory
            Return New PersonInfoFactory()
        End Function
    End Class

    Public Class ServerApplication(Of TApplication, TDetails, TDataWorkspace)
        Inherits ServerApplication(Of TApplication, TDetails)
        Implements IApplication(Of TDataWorkspace)

        Protected Sub New(applicationDefinition As IServiceApplicationDefinition, logicDispatcher As IDispatcher)
            MyBase.New(applicationDefinition)
        End Sub
    End Class

    ''' <summary>One unit of work on the server: a data workspace of its own, disposed with the context.</summary>
    Public Class ServerApplicationContext(Of TContext, TApplication, TDataWorkspace As New)
        Implements IServerApplicationContext

        <ThreadStatic> Private Shared _current As ServerApplicationContext(Of TContext, TApplication, TDataWorkspace)
        Private _dataWorkspace As TDataWorkspace
        Private _hasWorkspace As Boolean

        Protected Sub New()
            _current = Me
        End Sub

        Public Shared Function CreateContext() As TContext
            Return Activator.CreateInstance(Of TContext)()
        End Function

        ''' <summary>The context last created on this thread and not yet disposed.</summary>
        Public Shared ReadOnly Property Current As TContext
            Get
                Return DirectCast(CObj(_current), TContext)
            End Get
        End Property

        Public ReadOnly Property DataWorkspace As TDataWorkspace
            Get
                If Not _hasWorkspace Then
                    _dataWorkspace = New TDataWorkspace()
                    _hasWorkspace = True
                End If
                Return _dataWorkspace
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
            If _hasWorkspace Then DirectCast(_dataWorkspace, IDisposable).Dispose()
            _hasWorkspace = False
            If _current Is Me Then _current = Nothing
        End Sub
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework.Base
    Public Class ApplicationDetails(Of TApplication, TDetails)
        Public Class Entry
            Friend Shared Registered As Entry
            Friend ReadOnly Initialized As Action(Of TApplication)

            Protected Sub New(initialized As Action(Of TApplication))
                Me.Initialized = initialized
                Registered = Me
            End Sub
        End Class
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework.Server
    Public Class ServerApplicationDetails(Of TApplication, TDetails)
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of TApplication, TDetails)

        Public Shadows Class Entry
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.ApplicationDetails(Of TApplication, TDetails).Entry

            Public Sub New(initialized As Action(Of TApplication))
                MyBase.New(initialized)
            End Sub
        End Class
    End Class

    Public Class ServerApplicationDetails(Of TApplication, TDetails, TPropertySet As New, TCommandSet As New, TMethodSet As New)
        Inherits ServerApplicationDetails(Of TApplication, TDetails)

        Public ReadOnly Property Properties As New TPropertySet
        Public ReadOnly Property Commands As New TCommandSet
        Public ReadOnly Property Methods As New TMethodSet
    End Class

    Public Class ServerApplicationPropertySet(Of TApplication, TDetails)
    End Class

    Public Class ServerApplicationCommandSet(Of TApplication, TDetails)
    End Class

    Public Class ServerApplicationMethodSet(Of TApplication, TDetails)
    End Class
End Namespace

Namespace Microsoft.LightSwitch.ServerGenerated.Implementation
    Public MustInherit Class ServerApplicationFactory
        Implements IServerApplicationFactory

        Protected MustOverride Function CreateApplication(applicationDefinition As IServiceApplicationDefinition, logicDispatcher As IDispatcher) As IServerApplication

        Public MustOverride Function CreateContext() As IServerApplicationContext Implements IServerApplicationFactory.CreateContext

        Private Function IServerApplicationFactory_CreateApplication(applicationDefinition As IServiceApplicationDefinition, logicDispatcher As IDispatcher) As IServerApplication Implements IServerApplicationFactory.CreateApplication
            Return CreateApplication(applicationDefinition, logicDispatcher)
        End Function
    End Class
End Namespace
