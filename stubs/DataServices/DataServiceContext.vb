' Stands in for System.Data.Services.Client of the WCF Data Services 5 client: a context that reads and writes
' one OData v3 service over HTTP in verbose JSON, taking keys and property types from the service model.
Imports System.Data.Services.Common
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports Microsoft.Data.Edm
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace System.Data.Services.Client

    Public NotInheritable Class DataServiceClientFormat
        Friend Sub New()
        End Sub

        ''' <summary>Gives the service model; the context needs it for entity set types, keys and property types.</summary>
        Public Property LoadServiceModel As Func(Of IEdmModel)
    End Class

    Friend Enum EntityState
        Unchanged
        Added
        Modified
        Deleted
    End Enum

    ''' <summary>What the context tracks for one entity object.</summary>
    Public NotInheritable Class EntityDescriptor
        Friend ReadOnly Entity As Object
        Friend ReadOnly EntitySetName As String
        Friend Uri As String
        Friend State As EntityState
        Friend LastETag As String

        Friend Sub New(entity As Object, entitySetName As String, uri As String, state As EntityState, etag As String)
            Me.Entity = entity
            Me.EntitySetName = entitySetName
            Me.Uri = uri
            Me.State = state
            Me.LastETag = etag
        End Sub

        ''' <summary>The etag last seen for the entity (from a query, AttachTo or a save), or Nothing.</summary>
        Public ReadOnly Property ETag As String
            Get
                Return LastETag
            End Get
        End Property
    End Class

    ''' <summary>An entity set of the service; each enumeration GETs the set again.</summary>
    Public Class DataServiceQuery(Of T)
        Implements IEnumerable(Of T)

        Private ReadOnly _context As DataServiceContext
        Private ReadOnly _entitySetName As String

        Friend Sub New(context As DataServiceContext, entitySetName As String)
            _context = context
            _entitySetName = entitySetName
        End Sub

        ''' <summary>
        ''' This stub is only an IEnumerable, so LINQ operators run in memory after a GET of the
        ''' whole set; the library's DataServiceQuery is IQueryable and turns the operators it
        ''' supports into the request URL.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _context.ExecuteQuery(Of T)(_entitySetName).GetEnumerator()
        End Function

        Private Function GetUntypedEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function
    End Class

    Public Class DataServiceContext
        Private Shared ReadOnly Epoch As New DateTime(1970, 1, 1)
        Private ReadOnly _root As String
        Private ReadOnly _maxVersion As String
        Private ReadOnly _format As New DataServiceClientFormat()
        Private ReadOnly _tracked As New List(Of EntityDescriptor)

        Public Sub New(serviceRoot As Uri, maxProtocolVersion As DataServiceProtocolVersion)
            _root = serviceRoot.AbsoluteUri.TrimEnd("/"c)
            _maxVersion = If(maxProtocolVersion = DataServiceProtocolVersion.V1, "1.0", If(maxProtocolVersion = DataServiceProtocolVersion.V2, "2.0", "3.0"))
        End Sub

        ''' <summary>Client type to service type name, written as __metadata.type.</summary>
        Public Property ResolveName As Func(Of Type, String)
        ''' <summary>Service type name from __metadata.type to client type.</summary>
        Public Property ResolveType As Func(Of String, Type)

        Public ReadOnly Property Format As DataServiceClientFormat
            Get
                Return _format
            End Get
        End Property

        ''' <summary>Swaps the prefix fullNamespace of typeName for languageDependentNamespace and finds that type in
        ''' the derived context's assembly; Nothing when the prefix differs or there is no such type.</summary>
        Protected Function DefaultResolveType(typeName As String, fullNamespace As String, languageDependentNamespace As String) As Type
            If typeName Is Nothing OrElse Not typeName.StartsWith(fullNamespace & ".", StringComparison.Ordinal) Then Return Nothing
            Dim shortName As String = typeName.Substring(fullNamespace.Length + 1)
            Dim clrName As String = If(String.IsNullOrEmpty(languageDependentNamespace), shortName, languageDependentNamespace & "." & shortName)
            Return Me.GetType().Assembly.GetType(clrName, False)
        End Function

        Public Function CreateQuery(Of T)(entitySetName As String) As DataServiceQuery(Of T)
            Return New DataServiceQuery(Of T)(Me, entitySetName)
        End Function

        ''' <summary>
        ''' A null entity or entity set name is not checked here, unlike the library's AddObject,
        ''' which throws ArgumentNullException for a null entity.
        ''' </summary>
        Public Sub AddObject(entitySetName As String, entity As Object)
            If GetEntityDescriptor(entity) IsNot Nothing Then Throw New InvalidOperationException("The context is already tracking the entity.")
            _tracked.Add(New EntityDescriptor(entity, entitySetName, Nothing, EntityState.Added, Nothing))
        End Sub

        ''' <summary>Tracks the entity as unchanged. An unchanged entity already tracked with the same key gives way
        ''' to this one; one with pending changes makes this throw.</summary>
        Public Sub AttachTo(entitySetName As String, entity As Object, etag As String)
            If GetEntityDescriptor(entity) IsNot Nothing Then Throw New InvalidOperationException("The context is already tracking the entity.")
            Dim uri As String = EntityUri(entitySetName, entity)
            ' An unchanged entity tracked with the same key is replaced here, whereas the
            ' library's AttachTo throws InvalidOperationException when it already tracks an entity
            ' with that identity.
            Dim known As EntityDescriptor = _tracked.Find(Function(d) d.Uri = uri)
            If known IsNot Nothing Then
                If known.State <> EntityState.Unchanged Then Throw New InvalidOperationException("The context has pending changes for " & uri & ".")
                _tracked.Remove(known)
            End If
            _tracked.Add(New EntityDescriptor(entity, entitySetName, uri, EntityState.Unchanged, etag))
        End Sub

        Public Sub UpdateObject(entity As Object)
            Dim descriptor As EntityDescriptor = Tracked(entity)
            If descriptor.State = EntityState.Unchanged Then descriptor.State = EntityState.Modified
        End Sub

        Public Sub DeleteObject(entity As Object)
            Dim descriptor As EntityDescriptor = Tracked(entity)
            If descriptor.State = EntityState.Added Then
                _tracked.Remove(descriptor)
            Else
                descriptor.State = EntityState.Deleted
            End If
        End Sub

        ''' <summary>The descriptor of a tracked entity, or Nothing.</summary>
        Public Function GetEntityDescriptor(entity As Object) As EntityDescriptor
            Return _tracked.Find(Function(d) d.Entity Is entity)
        End Function

        ''' <summary>Sends each pending add (POST), update (MERGE) and delete (DELETE) in the order they were
        ''' tracked; added and updated entities take the values the service answers.</summary>
        Public Sub SaveChanges()
            For Each descriptor In _tracked.ToList()
                Dim headerETag As String = Nothing
                Dim answer As JObject
                Select Case descriptor.State
                    Case EntityState.Added
                        answer = Send("POST", _root & "/" & descriptor.EntitySetName, Serialize(descriptor), Nothing, headerETag)
                    Case EntityState.Modified
                        answer = Send("MERGE", descriptor.Uri, Serialize(descriptor), descriptor.LastETag, headerETag)
                    Case EntityState.Deleted
                        Send("DELETE", descriptor.Uri, Nothing, descriptor.LastETag, headerETag)
                        _tracked.Remove(descriptor)
                        Continue For
                    Case Else
                        Continue For
                End Select
                If answer IsNot Nothing Then
                    ReadInto(descriptor.Entity, answer, SetTypeName(descriptor.EntitySetName))
                    headerETag = If(MetadataValue(answer, "etag"), headerETag)
                End If
                descriptor.Uri = EntityUri(descriptor.EntitySetName, descriptor.Entity)
                descriptor.LastETag = headerETag
                descriptor.State = EntityState.Unchanged
            Next
        End Sub

        ''' <summary>GETs the set and materializes each row. A row whose key the context already tracks yields the
        ''' tracked object: refreshed (values and etag) when unchanged, left as it is when it has pending changes.</summary>
        Friend Function ExecuteQuery(Of T)(entitySetName As String) As List(Of T)
            Dim typeName As String = SetTypeName(entitySetName)
            Dim answer As JObject = Send("GET", _root & "/" & entitySetName, Nothing, Nothing, Nothing)
            Dim result As New List(Of T)
            For Each row As JObject In CType(answer("results"), JArray)
                Dim clrType As Type = Nothing
                If ResolveType IsNot Nothing Then clrType = ResolveType(MetadataValue(row, "type"))
                Dim entity As Object = Activator.CreateInstance(If(clrType, GetType(T)))
                ReadInto(entity, row, typeName)
                Dim uri As String = EntityUri(entitySetName, entity)
                ' Here a tracked unchanged entity takes the row's values and etag; under the
                ' library's default MergeOption.AppendOnly, an entity already tracked is left as
                ' it is.
                Dim known As EntityDescriptor = _tracked.Find(Function(d) d.Uri = uri)
                If known Is Nothing Then
                    _tracked.Add(New EntityDescriptor(entity, entitySetName, uri, EntityState.Unchanged, MetadataValue(row, "etag")))
                Else
                    If known.State = EntityState.Unchanged Then
                        ReadInto(known.Entity, row, typeName)
                        known.LastETag = MetadataValue(row, "etag")
                    End If
                    entity = known.Entity
                End If
                result.Add(DirectCast(entity, T))
            Next
            Return result
        End Function

        Private Function Tracked(entity As Object) As EntityDescriptor
            Dim descriptor As EntityDescriptor = GetEntityDescriptor(entity)
            If descriptor Is Nothing Then Throw New InvalidOperationException("The context is not tracking the entity.")
            Return descriptor
        End Function

        Private Function Model() As IEdmModel
            If _format.LoadServiceModel Is Nothing Then Throw New InvalidOperationException("Format.LoadServiceModel is not set.")
            Return _format.LoadServiceModel.Invoke()
        End Function

        Private Function SetTypeName(entitySetName As String) As String
            Dim typeName As String = Model().FindEntitySetType(entitySetName)
            If typeName Is Nothing Then Throw New InvalidOperationException("The service model has no entity set " & entitySetName & ".")
            Return typeName
        End Function

        ''' <summary>root/Set(key), or root/Set(A=1,B=2) for a composite key.</summary>
        Private Function EntityUri(entitySetName As String, entity As Object) As String
            ' Keys come only from the service model in this stub, and DataServiceKeyAttribute is
            ' ignored; the library reads key names from that attribute. Key values are also
            ' written bare, so a string key "a" gives Set(a), where the library writes the OData
            ' literal Set('a').
            Dim keyNames As IList(Of String) = Model().FindKeyNames(SetTypeName(entitySetName))
            Dim parts = keyNames.Select(Function(name) If(keyNames.Count = 1, "", name & "=") &
                Convert.ToString(entity.GetType().GetProperty(name).GetValue(entity), CultureInfo.InvariantCulture))
            Return _root & "/" & entitySetName & "(" & String.Join(",", parts) & ")"
        End Function

        ''' <summary>The entity's model properties, with __metadata.type from ResolveName.</summary>
        Private Function Serialize(descriptor As EntityDescriptor) As JObject
            Dim typeName As String = SetTypeName(descriptor.EntitySetName)
            Dim body As New JObject()
            Dim wireName As String = If(ResolveName Is Nothing, Nothing, ResolveName(descriptor.Entity.GetType()))
            If wireName IsNot Nothing Then body("__metadata") = New JObject(New JProperty("type", wireName))
            For Each info In descriptor.Entity.GetType().GetProperties()
                Dim edmType As String = Model().FindPropertyType(typeName, info.Name)
                If edmType IsNot Nothing AndAlso info.CanRead Then body(info.Name) = ToJson(info.GetValue(descriptor.Entity), edmType)
            Next
            Return body
        End Function

        ''' <summary>Sets each property of the row that the model and the client type both have.</summary>
        Private Sub ReadInto(entity As Object, row As JObject, typeName As String)
            For Each prop In row.Properties()
                Dim edmType As String = Model().FindPropertyType(typeName, prop.Name)
                Dim info = entity.GetType().GetProperty(prop.Name)
                If edmType IsNot Nothing AndAlso info IsNot Nothing AndAlso info.CanWrite Then
                    info.SetValue(entity, FromJson(prop.Value, edmType, info.PropertyType))
                End If
            Next
        End Sub

        Private Shared Function MetadataValue(row As JObject, name As String) As String
            Dim metadata = TryCast(row("__metadata"), JObject)
            Return If(metadata Is Nothing, Nothing, CStr(metadata(name)))
        End Function

        ''' <summary>Edm.DateTime as "/Date(ms)/" (clock time taken as UTC, not converted), Edm.DateTimeOffset as
        ''' ISO 8601 with offset, Edm.Binary as base64, anything else as the plain JSON value.</summary>
        Private Shared Function ToJson(value As Object, edmType As String) As JToken
            If value Is Nothing Then Return JValue.CreateNull()
            Select Case edmType
                Case "Edm.DateTime"
                    Return New JValue("/Date(" & ((CDate(value).Ticks - Epoch.Ticks) \ TimeSpan.TicksPerMillisecond).ToString(CultureInfo.InvariantCulture) & ")/")
                Case "Edm.DateTimeOffset"
                    Return New JValue(CType(value, DateTimeOffset).ToString("o", CultureInfo.InvariantCulture))
                Case "Edm.Binary"
                    Return New JValue(Convert.ToBase64String(CType(value, Byte())))
                Case Else
                    Return JToken.FromObject(value)
            End Select
        End Function

        Private Shared Function FromJson(token As JToken, edmType As String, clrType As Type) As Object
            If token.Type = JTokenType.Null Then Return Nothing
            Select Case edmType
                Case "Edm.DateTime"
                    Dim text As String = CStr(token)
                    If Not (text.StartsWith("/Date(", StringComparison.Ordinal) AndAlso text.EndsWith(")/", StringComparison.Ordinal)) Then
                        Throw New FormatException("Not an Edm.DateTime value: " & text)
                    End If
                    Dim ms As Long = Long.Parse(text.Substring(6, text.Length - 8), CultureInfo.InvariantCulture)
                    Return New DateTime(Epoch.Ticks + ms * TimeSpan.TicksPerMillisecond, DateTimeKind.Unspecified)
                Case "Edm.DateTimeOffset"
                    Return DateTimeOffset.Parse(CStr(token), CultureInfo.InvariantCulture)
                Case "Edm.Binary"
                    Return Convert.FromBase64String(CStr(token))
                Case Else
                    Return token.ToObject(If(Nullable.GetUnderlyingType(clrType), clrType))
            End Select
        End Function

        ''' <summary>One request; answers the "d" object of the response (Nothing when it has no body). A status
        ''' other than success throws, naming the status and the service's message.</summary>
        Private Function Send(method As String, url As String, body As JObject, ifMatch As String, ByRef etag As String) As JObject
            Dim request = DirectCast(WebRequest.Create(url), HttpWebRequest)
            ' Setting Proxy to Nothing bypasses the system proxy here; the library leaves the
            ' request's default proxy in place.
            request.Proxy = Nothing
            ' MERGE always goes out as POST with X-HTTP-Method here; the library sends the MERGE
            ' verb itself unless UsePostTunneling is set.
            request.Method = If(method = "MERGE", "POST", method)
            If method = "MERGE" Then request.Headers("X-HTTP-Method") = "MERGE"
            ' Verbose JSON is always used here, while the library's client sends Atom unless
            ' Format.UseJson is called.
            request.Accept = "application/json;odata=verbose"
            request.Headers("MaxDataServiceVersion") = _maxVersion
            If ifMatch IsNot Nothing Then request.Headers(HttpRequestHeader.IfMatch) = ifMatch
            If body IsNot Nothing Then
                Dim bytes As Byte() = Encoding.UTF8.GetBytes(body.ToString(Formatting.None).Replace("/", "\/"))
                request.ContentType = "application/json;odata=verbose"
                request.ServicePoint.Expect100Continue = False
                request.ContentLength = bytes.Length
                Using stream = request.GetRequestStream()
                    stream.Write(bytes, 0, bytes.Length)
                End Using
            End If
            Dim response As HttpWebResponse
            Try
                response = DirectCast(request.GetResponse(), HttpWebResponse)
            Catch ex As WebException When ex.Response IsNot Nothing
                Dim failed = DirectCast(ex.Response, HttpWebResponse)
                Throw New InvalidOperationException(method & " " & url & " failed: " & CInt(failed.StatusCode).ToString(CultureInfo.InvariantCulture) &
                    " " & failed.StatusDescription & ": " & ServiceMessage(ReadText(failed)), ex)
            End Try
            Using response
                etag = response.Headers("ETag")
                Dim text As String = ReadText(response)
                If text.Length = 0 Then Return Nothing
                Return CType(ParseJson(text)("d"), JObject)
            End Using
        End Function

        Private Shared Function ReadText(response As WebResponse) As String
            Using reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                Return reader.ReadToEnd()
            End Using
        End Function

        Private Shared Function ParseJson(text As String) As JObject
            Using reader As New JsonTextReader(New StringReader(text)) With {.DateParseHandling = DateParseHandling.None}
                Return JObject.Load(reader)
            End Using
        End Function

        ''' <summary>error.message.value of an OData error body, else the body as it is.</summary>
        Private Shared Function ServiceMessage(text As String) As String
            Try
                Dim message As JToken = ParseJson(text).SelectToken("error.message.value")
                If message IsNot Nothing Then Return CStr(message)
            Catch ex As JsonException
            End Try
            Return text
        End Function
    End Class

End Namespace
