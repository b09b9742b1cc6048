' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): the interfaces the application
' implements, exports or calls. Only the members the application and this stand-in use.

Namespace Microsoft.LightSwitch
    ''' <summary>A data service of a data workspace (ApplicationData, ScheduleData), or the server data service that serves it.</summary>
    Public Interface IDataService
        ReadOnly Property Details As Global.Microsoft.LightSwitch.Details.IDataServiceDetails
    End Interface

    Public Interface IDataWorkspace
    End Interface

    Public Interface IApplication(Of TDataWorkspace)
    End Interface

    ''' <summary>A query over entities, run when it is enumerated.</summary>
    Public Interface IDataServiceQueryable(Of T)
        Inherits IEnumerable(Of T)
    End Interface

    Public Interface IModule
    End Interface

    Public Interface IModuleFactory
        Function GetModule(moduleDefinition As Global.Microsoft.LightSwitch.Model.IModuleDefinition) As IModule
    End Interface

    ''' <summary>Collects the errors an entity's validation hooks report.</summary>
    Public NotInheritable Class EntityValidationResultsBuilder
        Friend ReadOnly Errors As New List(Of String)
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details
    Public Interface IDataServiceDetails
        ReadOnly Property DataWorkspace As Global.Microsoft.LightSwitch.IDataWorkspace
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Model
    Public Interface IServiceApplicationDefinition
    End Interface

    Public Interface IModuleDefinition
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Threading
    Public Interface IDispatcher
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Server
    Public Interface IPersonInfoFactory
        Function ResolvePerson(userName As String) As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
    End Interface

    Public Interface IServerApplication
    End Interface

    Public Interface IServerApplicationContext
        Inherits IDisposable
    End Interface

    Public Interface IServerApplicationFactory
        Function CreateApplication(applicationDefinition As Global.Microsoft.LightSwitch.Model.IServiceApplicationDefinition, logicDispatcher As Global.Microsoft.LightSwitch.Threading.IDispatcher) As IServerApplication
        Function CreateContext() As IServerApplicationContext
    End Interface
End Namespace

Namespace Microsoft.LightSwitch.Internal
    Public Interface IEntityImplementationHost
        Sub RaisePropertyChanged(propertyName As String)
    End Interface

    ''' <summary>An implementation (store) entity behind an outer entity.</summary>
    Public Interface IEntityImplementation
        ReadOnly Property Host As IEntityImplementationHost
        Sub Initialize(host As IEntityImplementationHost)
    End Interface

    Public Interface ICreatedModifiedPropertiesImplementation
        Property Created As Nullable(Of DateTimeOffset)
        Property CreatedBy As String
        Property Modified As Nullable(Of DateTimeOffset)
        Property ModifiedBy As String
    End Interface

    Public Interface IAstoriaEntityImplementation
        Inherits IEntityImplementation
        Property ETag As String
    End Interface

    Public Interface ITypeMappingProvider
        Function GetImplementationType(definitionType As System.Type) As System.Type
    End Interface

    Public Interface IDataServiceFactory
        Function CreateDataService(dataServiceType As System.Type) As Global.Microsoft.LightSwitch.IDataService
        Function CreateDataServiceImplementation(dataService As Object) As IDataServiceImplementation
    End Interface

    ''' <summary>Reads and writes the entities of one data service for one data workspace.</summary>
    Public Interface IDataServiceImplementation
        Inherits IDisposable
        ''' <summary>A new implementation entity for the outer type, added to its set.</summary>
        Function AddNew(outerType As System.Type) As IEntityImplementation
        ''' <summary>The stored entities of that implementation type, as this workspace sees them.</summary>
        Function GetEntities(implementationType As System.Type) As IEnumerable(Of IEntityImplementation)
        Sub Delete(entity As IEntityImplementation)
        Sub SaveChanges()
    End Interface
End Namespace
