' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): data workspaces, data services,
' entity sets and their queries. Each data service reads and writes through the IDataServiceImplementation
' that the application's IDataServiceFactory export makes for it.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.Framework
    ''' <summary>The entities of one set of a data service.</summary>
    Public NotInheritable Class EntitySet(Of TEntity)
        Inherits ObjectWithDetails(Of EntitySet(Of TEntity), EntitySetDetails(Of TEntity))
        Implements IEnumerable(Of TEntity), IEntitySet

        Friend ReadOnly DataService As IDataServiceInternal

        Friend Sub New(dataService As IDataServiceInternal)
            Me.DataService = dataService
            DetailsValue = New EntitySetDetails(Of TEntity)(dataService)
        End Sub

        ''' <summary>A new entity of this set; the data service's SaveChanges stores it.</summary>
        Public Function AddNew() As TEntity
            Dim implementation = DataService.Implementation.AddNew(GetType(TEntity))
            Dim entity = Wrap(implementation)
            EntityTypes.TypeEntry(GetType(TEntity)).Created(entity)
            Return DirectCast(entity, TEntity)
        End Function

        ''' <summary>The outer entity of an implementation entity of this set.</summary>
        Friend Function Wrap(implementation As IEntityImplementation) As Object Implements IEntitySet.Wrap
            Dim host = TryCast(implementation.Host, EntityHost)
            If host IsNot Nothing Then Return host.Entity
            Dim entity = DirectCast(EntityTypes.TypeEntry(GetType(TEntity)).CreateNew(Me), IEntityObject)
            entity.Implementation = implementation
            implementation.Initialize(New EntityHost(entity))
            Return entity
        End Function

        ''' <summary>The entity whose key is the given value, or Nothing.</summary>
        Friend Function Find(key As Object) As Object Implements IEntitySet.Find
            For Each implementation In DataService.Implementation.GetEntities(Global.Microsoft.LightSwitch.Framework.Base.Runtime.ImplementationType(GetType(TEntity)))
                Dim entityKey = DirectCast(implementation, Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject).EntityKey
                If Object.Equals(entityKey.EntityKeyValues(0).Value, key) Then Return Wrap(implementation)
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator(Of TEntity) Implements IEnumerable(Of TEntity).GetEnumerator
            Dim result As New List(Of TEntity)
            For Each implementation In DataService.Implementation.GetEntities(Global.Microsoft.LightSwitch.Framework.Base.Runtime.ImplementationType(GetType(TEntity)))
                result.Add(DirectCast(Wrap(implementation), TEntity))
            Next
            Return result.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    ''' <summary>The entities related to one entity, read when enumerated.</summary>
    Public NotInheritable Class EntityCollection(Of T)
        Implements IDataServiceQueryable(Of T)

        Private ReadOnly _read As Func(Of IEnumerable(Of T))

        Friend Sub New(read As Func(Of IEnumerable(Of T)))
            _read = read
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _read().GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework
    Public NotInheritable Class EntitySetDetails(Of TEntity)
        Private ReadOnly _dataService As IDataServiceInternal

        Friend Sub New(dataService As IDataServiceInternal)
            _dataService = dataService
        End Sub

        Public ReadOnly Property DataService As IDataService
            Get
                Return DirectCast(_dataService, IDataService)
            End Get
        End Property
    End Class

    ''' <summary>An entity set of a data service.</summary>
    Public NotInheritable Class DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)
        Public NotInheritable Class Data
        End Class

        Public NotInheritable Class Entry
            Inherits PropertyEntry
            Implements ISetEntry

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, Data))
                MyBase.New(name)
                DataServiceTypes.AddSet(GetType(TDataService), GetType(TEntity), Me)
            End Sub

            Friend Overrides Function CreateItem(owner As Object) As Object
                Return New DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity)
            End Function

            Private Function CreateSet(dataService As IDataServiceInternal) As IEntitySet Implements ISetEntry.CreateSet
                Return New Global.Microsoft.LightSwitch.Framework.EntitySet(Of TEntity)(dataService)
            End Function
        End Class
    End Class

    ''' <summary>A query of a data service that returns one entity: &lt;Set&gt;_Single or &lt;Set&gt;_SingleOrDefault.</summary>
    Public NotInheritable Class CreateScalarQueryMethod(Of TDataService, TDetails, TResult)
        Private ReadOnly _entry As Entry
        Private ReadOnly _dataService As IDataServiceInternal

        Friend Sub New(entry As Entry, dataService As IDataServiceInternal)
            _entry = entry
            _dataService = dataService
        End Sub

        Public Function CreateInvocation(args As Object()) As MethodInvocation(Of TDataService, TDetails, TResult)
            Return New MethodInvocation(Of TDataService, TDetails, TResult)(_entry.Name, _dataService, args)
        End Function

        Public NotInheritable Class Data
        End Class

        Public NotInheritable Class Entry
            Inherits PropertyEntry

            Public Sub New(name As String, stub As DetailsStub(Of TDetails, Data))
                MyBase.New(name)
            End Sub

            Friend Overrides Function CreateItem(owner As Object) As Object
                Return New CreateScalarQueryMethod(Of TDataService, TDetails, TResult)(Me, DirectCast(owner, IDataServiceInternal))
            End Function
        End Class
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework.Base
    ''' <summary>The entity-set entries each data service type registers.</summary>
    Friend Interface ISetEntry
        Function CreateSet(dataService As IDataServiceInternal) As IEntitySet
    End Interface

    Friend NotInheritable Class DataServiceTypes
        Private Shared ReadOnly Sets As New Dictionary(Of Type, Dictionary(Of Type, ISetEntry))

        Friend Shared Sub AddSet(dataServiceType As Type, entityType As Type, entry As ISetEntry)
            SyncLock Sets
                If Not Sets.ContainsKey(dataServiceType) Then Sets(dataServiceType) = New Dictionary(Of Type, ISetEntry)
                Sets(dataServiceType)(entityType) = entry
            End SyncLock
        End Sub

        Friend Shared Function SetEntry(dataServiceType As Type, entityType As Type) As ISetEntry
            SyncLock Sets
                Return Sets(dataServiceType)(entityType)
            End SyncLock
        End Function
    End Class

    ''' <summary>One call of a query method with its arguments.</summary>
    Public NotInheritable Class MethodInvocation(Of TDataService, TDetails, TResult)
        Private ReadOnly _name As String
        Private ReadOnly _dataService As IDataServiceInternal
        Private ReadOnly _args As Object()

        Friend Sub New(name As String, dataService As IDataServiceInternal, args As Object())
            _name = name
            _dataService = dataService
            _args = args
        End Sub

        ''' <summary>_Single fails when no entity has the key; _SingleOrDefault gives Nothing.</summary>
        Public Function Execute() As TResult
            Dim key = _args(0)
            Dim found = If(key Is Nothing, Nothing, _dataService.EntitySetFor(GetType(TResult)).Find(key))
            If found Is Nothing AndAlso _name.EndsWith("_Single", StringComparison.Ordinal) Then
                Throw New InvalidOperationException(_name & ": no " & GetType(TResult).Name & " has the key " & If(key, "(none)").ToString() & ".")
            End If
            Return DirectCast(found, TResult)
        End Function
    End Class

    Public Class DataServiceDetails(Of TDataService, TDetails)
        Implements Global.Microsoft.LightSwitch.Details.IDataServiceDetails
        Friend Owner As IDataServiceInternal

        Public Shared Function GetValue(Of TEntity)(dataService As TDataService, entry As DataServiceEntitySetProperty(Of TDataService, TDetails, TEntity).Entry) As Global.Microsoft.LightSwitch.Framework.EntitySet(Of TEntity)
            Return DirectCast(DirectCast(CObj(dataService), IDataServiceInternal).EntitySetFor(GetType(TEntity)), Global.Microsoft.LightSwitch.Framework.EntitySet(Of TEntity))
        End Function

        Public ReadOnly Property DataWorkspace As IDataWorkspace Implements Global.Microsoft.LightSwitch.Details.IDataServiceDetails.DataWorkspace
            Get
                Return Owner.Workspace
            End Get
        End Property
    End Class

    Public Class DataServiceDetails(Of TDataService, TDetails, TPropertySet, TMethodSet)
        Inherits DataServiceDetails(Of TDataService, TDetails)
        Private _properties As TPropertySet
        Private _methods As TMethodSet

        Public ReadOnly Property Properties As TPropertySet
            Get
                If _properties Is Nothing Then
                    _properties = Activator.CreateInstance(Of TPropertySet)()
                    DirectCast(CObj(_properties), DataServicePropertySet(Of TDataService, TDetails)).Owner = Owner
                End If
                Return _properties
            End Get
        End Property

        Public ReadOnly Property Methods As TMethodSet
            Get
                If _methods Is Nothing Then
                    _methods = Activator.CreateInstance(Of TMethodSet)()
                    DirectCast(CObj(_methods), DataServiceMethodSet(Of TDataService, TDetails)).Owner = Owner
                End If
                Return _methods
            End Get
        End Property
    End Class

    Public Class DataServicePropertySet(Of TDataService, TDetails)
        Friend Owner As IDataServiceInternal

        Protected Function GetItem(entry As PropertyEntry) As Object
            Return entry.CreateItem(Owner)
        End Function
    End Class

    Public Class DataServiceMethodSet(Of TDataService, TDetails)
        Friend Owner As IDataServiceInternal

        Protected Function GetItem(entry As PropertyEntry) As Object
            Return entry.CreateItem(Owner)
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Base
    Friend Interface IEntitySet
        Function Wrap(implementation As IEntityImplementation) As Object
        Function Find(key As Object) As Object
    End Interface

    Friend Interface IDataServiceInternal
        Property Workspace As IDataWorkspace
        ReadOnly Property Implementation As IDataServiceImplementation
        Function EntitySetFor(entityType As Type) As IEntitySet
    End Interface

    ''' <summary>A data service of a data workspace: its entity sets, queries and SaveChanges.</summary>
    Public Class DataService(Of TDataService, TDetails)
        Implements IDataService, IDataServiceInternal, IDisposable

        Private _workspace As IDataWorkspace
        Private _implementation As IDataServiceImplementation
        Private ReadOnly _sets As New Dictionary(Of Type, IEntitySet)
        Private ReadOnly _details As TDetails

        Protected Sub New()
            _details = Activator.CreateInstance(Of TDetails)()
            DirectCast(CObj(_details), DataServiceDetails(Of TDataService, TDetails)).Owner = Me
        End Sub

        Public ReadOnly Property Details As TDetails
            Get
                Return _details
            End Get
        End Property

        ''' <summary>Stores every added, changed and deleted entity of this data service.</summary>
        Public Sub SaveChanges()
            ' This stub passes straight to the implementation's SaveChanges without running the
            ' entity validation that EntityTypes.Validate gathers. LightSwitch checks the changed
            ' entities before saving and refuses to save while validation errors remain, reporting
            ' them as a ValidationException.
            Implementation.SaveChanges()
        End Sub

        Private ReadOnly Property IDataService_Details As Global.Microsoft.LightSwitch.Details.IDataServiceDetails Implements IDataService.Details
            Get
                Return DirectCast(CObj(_details), Global.Microsoft.LightSwitch.Details.IDataServiceDetails)
            End Get
        End Property

        Private Property Workspace As IDataWorkspace Implements IDataServiceInternal.Workspace
            Get
                Return _workspace
            End Get
            Set(value As IDataWorkspace)
                _workspace = value
            End Set
        End Property

        Private ReadOnly Property Implementation As IDataServiceImplementation Implements IDataServiceInternal.Implementation
            Get
                If _implementation Is Nothing Then _implementation = Runtime.CreateImplementation(Me, _workspace)
                Return _implementation
            End Get
        End Property

        Private Function EntitySetFor(entityType As Type) As IEntitySet Implements IDataServiceInternal.EntitySetFor
            SyncLock _sets
                If Not _sets.ContainsKey(entityType) Then
                    _sets(entityType) = DataServiceTypes.SetEntry(GetType(TDataService), entityType).CreateSet(Me)
                End If
                Return _sets(entityType)
            End SyncLock
        End Function

        Private Sub Dispose() Implements IDisposable.Dispose
            If _implementation IsNot Nothing Then _implementation.Dispose()
        End Sub
    End Class

    ''' <summary>Base of the application's data workspace: makes each of its data services once.</summary>
    Public MustInherit Class DataWorkspaceBase
        Implements IDataWorkspace, IDisposable

        Private ReadOnly _services As New Dictionary(Of Type, Object)

        Protected Function GetDataService(Of T As New)() As T
            If Not _services.ContainsKey(GetType(T)) Then
                Dim service As New T()
                DirectCast(CObj(service), IDataServiceInternal).Workspace = Me
                _services(GetType(T)) = service
            End If
            Return DirectCast(_services(GetType(T)), T)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            For Each service In _services.Values
                DirectCast(service, IDisposable).Dispose()
            Next
            _services.Clear()
        End Sub
    End Class
End Namespace
