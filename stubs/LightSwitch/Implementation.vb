' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): the server data services and their
' implementations. An implementation tracks its entities in the application's own EF ObjectContext; the
' intrinsic database (SQL Server in the real host) is replaced by rows kept in memory for the life of the
' process, and an OData source is read and written through the application's DataServiceContext.
Imports System.Configuration
Imports System.Data.Common
Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.Objects
Imports System.Reflection
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.ServerGenerated.Implementation
    Friend Interface IServerDataService
        ''' <summary>Binds the server data service to a workspace; gives the workspace's data service it serves.</summary>
        Function Serve(workspace As IDataWorkspace) As IDataService
    End Interface

    ''' <summary>The server side of one data source: names which data service of a workspace it serves.</summary>
    Public MustInherit Class DataService(Of T)
        Implements IDataService, IServerDataService

        Private _workspace As IDataWorkspace

        Protected MustOverride Function GetDataService(workspace As IDataWorkspace) As IDataService

        Private ReadOnly Property Details As Global.Microsoft.LightSwitch.Details.IDataServiceDetails Implements IDataService.Details
            Get
                Return GetDataService(_workspace).Details
            End Get
        End Property

        Private Function Serve(workspace As IDataWorkspace) As IDataService Implements IServerDataService.Serve
            _workspace = workspace
            Return GetDataService(workspace)
        End Function
    End Class

    Public Class DataServiceFactory
        Implements IDataServiceFactory

        ''' <summary>Makes a data service of the given type.</summary>
        Protected Overridable Function CreateDataService(dataServiceType As Type) As IDataService
            Return DirectCast(Activator.CreateInstance(dataServiceType), IDataService)
        End Function

        Protected Overridable Function CreateDataServiceImplementation(Of TDataService As Class)(dataService As TDataService) As IDataServiceImplementation
            Throw New NotSupportedException("No implementation for " & GetType(TDataService).FullName & ".")
        End Function

        Private Function IDataServiceFactory_CreateDataService(dataServiceType As Type) As IDataService Implements IDataServiceFactory.CreateDataService
            Return CreateDataService(dataServiceType)
        End Function

        Private Function IDataServiceFactory_CreateDataServiceImplementation(dataService As Object) As IDataServiceImplementation Implements IDataServiceFactory.CreateDataServiceImplementation
            Dim method = GetType(DataServiceFactory).GetMethod("CreateDataServiceImplementation", BindingFlags.Instance Or BindingFlags.NonPublic)
            Try
                Return DirectCast(method.MakeGenericMethod(dataService.GetType()).Invoke(Me, New Object() {dataService}), IDataServiceImplementation)
            Catch ex As TargetInvocationException
                Throw ex.InnerException
            End Try
        End Function
    End Class

    ''' <summary>Reads and writes one data service's entities, tracked in the application's ObjectContext.</summary>
    Public MustInherit Class DataServiceImplementation(Of TObjectContext)
        Implements IDataServiceImplementation

        Private _context As ObjectContext

        Public Sub New(dataService As IDataService)
        End Sub

        ''' <summary>Makes an implementation entity of the given type.</summary>
        Protected Overridable Function CreateObject(type As Type) As Object
            Return Activator.CreateInstance(type)
        End Function

        Protected MustOverride Function CreateObjectContext() As TObjectContext

        Protected MustOverride Function CreateEntityImplementation(Of T As Class)() As IEntityImplementation

        ''' <summary>The EF connection string over the named connection string of the configuration.</summary>
        Protected Function GetEntityConnectionString(connectionStringName As String, metadata As String, provider As String, required As Boolean) As String
            Dim setting = ConfigurationManager.ConnectionStrings(connectionStringName)
            If setting Is Nothing Then
                If required Then Throw New ConfigurationErrorsException("No connection string named " & connectionStringName & ".")
                Return Nothing
            End If
            Return New EntityConnectionStringBuilder With {.Metadata = metadata, .Provider = provider, .ProviderConnectionString = setting.ConnectionString}.ToString()
        End Function

        ''' <summary>The value of a named connection string of the configuration.</summary>
        Friend Shared Function Setting(connectionStringName As String) As String
            Return ConfigurationManager.ConnectionStrings(connectionStringName).ConnectionString
        End Function

        ''' <summary>The ObjectContext of this workspace, holding every stored row once it is first used.</summary>
        Friend ReadOnly Property Context As ObjectContext
            Get
                If _context Is Nothing Then
                    _context = DirectCast(CObj(CreateObjectContext()), ObjectContext)
                    _context.MetadataWorkspace.LoadFromAssembly(GetType(TObjectContext).Assembly)
                    For Each es In EntitySets()
                        For Each loaded In LoadRows(es, ClrType(es))
                            _context.AttachTo(es.Name, loaded)
                        Next
                    Next
                End If
                Return _context
            End Get
        End Property

        Private Function EntitySets() As IEnumerable(Of EntitySet)
            Return _context.MetadataWorkspace.GetEntityContainer(_context.DefaultContainerName, DataSpace.CSpace).BaseEntitySets.OfType(Of EntitySet)()
        End Function

        Private Function ClrType(es As EntitySet) As Type
            Dim objectSpace = DirectCast(_context.MetadataWorkspace.GetItemCollection(DataSpace.OSpace), ObjectItemCollection)
            Return objectSpace.GetClrType(DirectCast(_context.MetadataWorkspace.GetObjectSpaceType(es.ElementType), StructuralType))
        End Function

        Private Function SetOf(implementationType As Type) As EntitySet
            Return EntitySets().Single(Function(s) ClrType(s) Is implementationType)
        End Function

        ''' <summary>The stored rows of a set, as new detached implementation entities.</summary>
        Friend Overridable Function LoadRows(es As EntitySet, type As Type) As IEnumerable(Of Object)
            Return IntrinsicDatabase.Load(_context.DefaultContainerName & "." & es.Name, Function() CreateObject(type))
        End Function

        ''' <summary>Stores the pending changes, then accepts them in the context.</summary>
        Friend Overridable Sub WriteChanges(entries As List(Of ObjectStateEntry))
            IntrinsicDatabase.Save(Context, entries)
        End Sub

        Private Function AddNew(outerType As Type) As IEntityImplementation Implements IDataServiceImplementation.AddNew
            Dim create = GetType(DataServiceImplementation(Of TObjectContext)).GetMethod("CreateEntityImplementation", BindingFlags.Instance Or BindingFlags.NonPublic)
            Dim entity = DirectCast(create.MakeGenericMethod(outerType).Invoke(Me, Nothing), IEntityImplementation)
            Context.AddObject(SetOf(entity.GetType()).Name, entity)
            Return entity
        End Function

        Private Function GetEntities(implementationType As Type) As IEnumerable(Of IEntityImplementation) Implements IDataServiceImplementation.GetEntities
            Return Context.ObjectStateManager.GetObjectStateEntries(EntityState.Unchanged Or EntityState.Modified).
                Where(Function(e) Not e.IsRelationship AndAlso e.Entity IsNot Nothing AndAlso e.Entity.GetType() Is implementationType).
                OrderBy(Function(e) e.EntityKey.EntityKeyValues(0).Value).
                Select(Function(e) DirectCast(e.Entity, IEntityImplementation)).ToList()
        End Function

        Private Sub Delete(entity As IEntityImplementation) Implements IDataServiceImplementation.Delete
            Context.DeleteObject(entity)
        End Sub

        ''' <summary>Runs each changed entity's validation hooks, then stores the changes.</summary>
        Private Sub SaveChanges() Implements IDataServiceImplementation.SaveChanges
            Dim entries = Context.ObjectStateManager.GetObjectStateEntries(EntityState.Added Or EntityState.Modified Or EntityState.Deleted).Where(Function(e) Not e.IsRelationship).ToList()
            For Each entry In entries.Where(Function(e) e.State <> EntityState.Deleted)
                Dim host = TryCast(DirectCast(entry.Entity, IEntityImplementation).Host, EntityHost)
                If host Is Nothing Then Continue For
                Dim errors = EntityTypes.Validate(host.Entity)
                If errors.Count > 0 Then Throw New InvalidOperationException("Validation failed: " & String.Join("; ", errors))
            Next
            WriteChanges(entries)
        End Sub

        Private Sub Dispose() Implements IDisposable.Dispose
            If _context IsNot Nothing Then _context.Dispose()
        End Sub
    End Class

    ''' <summary>Keeps each data source's rows in memory for the life of the process, as the database would.</summary>
    Friend NotInheritable Class IntrinsicDatabase
        Private NotInheritable Class Table
            Friend LastId As Integer
            Friend ReadOnly Rows As New Dictionary(Of Integer, Dictionary(Of String, Object))
        End Class

        Private Shared ReadOnly Tables As New Dictionary(Of String, Table)
        Private Shared _lastRowVersion As Long

        Private Shared Function TableOf(name As String) As Table
            If Not Tables.ContainsKey(name) Then Tables(name) = New Table()
            Return Tables(name)
        End Function

        Friend Shared Function Load(tableName As String, create As Func(Of Object)) As IEnumerable(Of Object)
            Dim result As New List(Of Object)
            SyncLock Tables
                For Each row In TableOf(tableName).Rows.Values
                    Dim entity = create()
                    For Each column In row
                        entity.GetType().GetProperty(column.Key).SetValue(entity, column.Value)
                    Next
                    result.Add(entity)
                Next
            End SyncLock
            Return result
        End Function

        Private Shared Function Value(entity As Object, name As String) As Object
            Return entity.GetType().GetProperty(name).GetValue(entity)
        End Function

        Private Shared Sub SetValue(entity As Object, name As String, v As Object)
            entity.GetType().GetProperty(name).SetValue(entity, v)
        End Sub

        ''' <summary>
        ''' Refuses a row with an empty required column or reference, or a stale RowVersion; otherwise gives new rows
        ''' their Id, every written row a new RowVersion and its audit values, writes the rows and accepts the changes.
        ''' </summary>
        Friend Shared Sub Save(context As ObjectContext, entries As List(Of ObjectStateEntry))
            ' The audit fields get the operating-system user of the process; in LightSwitch the
            ' CreatedBy and ModifiedBy values come from the application's current user (the
            ' signed-in user's name), so with authentication on, the values stored here differ
            ' from those the real runtime writes.
            Dim user = Environment.UserName
            Dim now = DateTimeOffset.Now
            SyncLock Tables
                For Each entry In entries
                    Dim type = DirectCast(entry.EntitySet.ElementType, EntityType)
                    Dim table = TableOf(context.DefaultContainerName & "." & entry.EntitySet.Name)
                    Dim version = type.Properties.FirstOrDefault(Function(p) p.ConcurrencyMode = ConcurrencyMode.Fixed)
                    If entry.State <> EntityState.Deleted Then
                        For Each p In type.Properties.Where(Function(x) Not x.Nullable AndAlso x IsNot version AndAlso Not type.KeyMembers.Contains(x.Name))
                            If Value(entry.Entity, p.Name) Is Nothing Then Throw New InvalidOperationException("Cannot save " & type.Name & ": " & p.Name & " is required.")
                        Next
                        For Each n In type.NavigationProperties.Where(Function(x) x.ToEndMember.RelationshipMultiplicity = RelationshipMultiplicity.One)
                            If Value(entry.Entity, n.Name) Is Nothing Then Throw New InvalidOperationException("Cannot save " & type.Name & ": " & n.Name & " is required.")
                        Next
                    End If
                    If entry.State <> EntityState.Added AndAlso version IsNot Nothing Then
                        Dim stored As Dictionary(Of String, Object) = Nothing
                        Dim original = DirectCast(entry.OriginalValues(version.Name), Byte())
                        If Not table.Rows.TryGetValue(CInt(entry.EntityKey.EntityKeyValues(0).Value), stored) OrElse Not DirectCast(stored(version.Name), Byte()).SequenceEqual(original) Then
                            Throw New OptimisticConcurrencyException(type.Name & " " & entry.EntityKey.EntityKeyValues(0).Value.ToString() & " was changed or deleted since it was read.")
                        End If
                    End If
                Next

                Dim written As New List(Of KeyValuePair(Of Object, EntitySetBase))
                For Each entry In entries
                    Dim type = DirectCast(entry.EntitySet.ElementType, EntityType)
                    Dim table = TableOf(context.DefaultContainerName & "." & entry.EntitySet.Name)
                    If entry.State = EntityState.Deleted Then
                        table.Rows.Remove(CInt(entry.EntityKey.EntityKeyValues(0).Value))
                        Continue For
                    End If
                    If entry.State = EntityState.Added Then
                        table.LastId += 1
                        SetValue(entry.Entity, type.KeyMembers(0).Name, table.LastId)
                    End If
                    Dim version = type.Properties.FirstOrDefault(Function(p) p.ConcurrencyMode = ConcurrencyMode.Fixed)
                    If version IsNot Nothing Then
                        _lastRowVersion += 1
                        SetValue(entry.Entity, version.Name, BitConverter.GetBytes(_lastRowVersion))
                    End If
                    Dim audit = TryCast(entry.Entity, ICreatedModifiedPropertiesImplementation)
                    If audit IsNot Nothing Then
                        If entry.State = EntityState.Added Then
                            audit.Created = now
                            audit.CreatedBy = user
                        End If
                        audit.Modified = now
                        audit.ModifiedBy = user
                    End If
                    written.Add(New KeyValuePair(Of Object, EntitySetBase)(entry.Entity, entry.EntitySet))
                Next
                context.AcceptAllChanges()

                For Each r In written
                    Dim row As New Dictionary(Of String, Object)
                    For Each p In DirectCast(r.Value.ElementType, EntityType).Properties
                        row(p.Name) = Value(r.Key, p.Name)
                    Next
                    TableOf(context.DefaultContainerName & "." & r.Value.Name).Rows(CInt(row(r.Value.ElementType.KeyMembers(0).Name))) = row
                Next
            End SyncLock
        End Sub
    End Class
End Namespace
