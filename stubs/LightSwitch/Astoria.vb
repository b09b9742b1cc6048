' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): the implementation of an OData
' (Astoria) data source, read and written through the application's DataServiceContext.
Imports System.Data.Common
Imports System.Data.Entity
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.Objects
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.ServerGenerated.Implementation
    ''' <summary>
    ''' Reads and writes an OData source through the application's DataServiceContext (TDataServiceContext), at
    ''' the address of the connection string named by WebConfigurationConnectionStringName.
    ''' </summary>
    Public MustInherit Class AstoriaDataServiceImplementation(Of TObjectContext, TDataServiceContext)
        Inherits DataServiceImplementation(Of TObjectContext)

        Private _client As Global.System.Data.Services.Client.DataServiceContext

        Public Sub New(dataService As IDataService)
            MyBase.New(dataService)
        End Sub

        Protected MustOverride ReadOnly Property WebConfigurationConnectionStringName As String

        ''' <summary>The service's type for an implementation type.</summary>
        Protected Overridable Function ConvertType(outerType As Type) As Type
            Throw New NotSupportedException("No service type for " & outerType.FullName & ".")
        End Function

        Protected MustOverride Function ConvertEntity(outerEntity As Object) As Object

        ''' <summary>Copies what the service holds into the implementation entity.</summary>
        Protected Overridable Sub UpdateResult(outerEntity As Object, innerResult As Object)
            Throw New NotSupportedException("No conversion from " & innerResult.GetType().FullName & ".")
        End Sub

        Private ReadOnly Property Client As Global.System.Data.Services.Client.DataServiceContext
            Get
                If _client Is Nothing Then
                    Dim address As New DbConnectionStringBuilder With {.ConnectionString = Setting(WebConfigurationConnectionStringName)}
                    _client = DirectCast(Activator.CreateInstance(GetType(TDataServiceContext), New Uri(CStr(address("Data Source")))), Global.System.Data.Services.Client.DataServiceContext)
                End If
                Return _client
            End Get
        End Property

        Friend Overrides Function LoadRows(entitySet As EntitySet, type As Type) As IEnumerable(Of Object)
            Dim query = GetType(Global.System.Data.Services.Client.DataServiceContext).GetMethod("CreateQuery").MakeGenericMethod(ConvertType(type)).Invoke(Client, New Object() {entitySet.Name})
            Dim result As New List(Of Object)
            For Each inner In DirectCast(query, IEnumerable)
                Dim entity = CreateObject(type)
                UpdateResult(entity, inner)
                DirectCast(entity, IAstoriaEntityImplementation).ETag = Client.GetEntityDescriptor(inner).ETag
                result.Add(entity)
            Next
            Return result
        End Function

        Friend Overrides Sub WriteChanges(entries As List(Of ObjectStateEntry))
            Dim sent As New List(Of KeyValuePair(Of Object, Object))
            For Each entry In entries
                Dim inner = ConvertEntity(entry.Entity)
                Dim etag = DirectCast(entry.Entity, IAstoriaEntityImplementation).ETag
                Select Case entry.State
                    Case EntityState.Added
                        Client.AddObject(entry.EntitySet.Name, inner)
                    Case EntityState.Modified
                        Client.AttachTo(entry.EntitySet.Name, inner, etag)
                        Client.UpdateObject(inner)
                    Case EntityState.Deleted
                        Client.AttachTo(entry.EntitySet.Name, inner, etag)
                        Client.DeleteObject(inner)
                End Select
                If entry.State <> EntityState.Deleted Then sent.Add(New KeyValuePair(Of Object, Object)(entry.Entity, inner))
            Next
            Client.SaveChanges()
            For Each pair In sent
                UpdateResult(pair.Key, pair.Value)
                DirectCast(pair.Key, IAstoriaEntityImplementation).ETag = Client.GetEntityDescriptor(pair.Value).ETag
            Next
            Context.AcceptAllChanges()
        End Sub
    End Class
End Namespace
