' Stands in for the external OData service behind the ScheduleData source: entity set Schedules of
' LightSwitchApplication.Schedule (container ApplicationData) in OData v3 verbose JSON, rows in memory.
' Edm.DateTime travels as "\/Date(ms)\/", Edm.DateTimeOffset as ISO 8601 with offset, Edm.Binary as base64.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Module Program
    Private Const RootPath As String = "/ApplicationData.svc/"
    Private ReadOnly Rows As New SortedDictionary(Of Integer, JObject)
    Private ReadOnly Writable As New Dictionary(Of String, String) From {
        {"subject", "Edm.String"}, {"startTime", "Edm.DateTime"}, {"endTime", "Edm.DateTime"},
        {"allDay", "Edm.Boolean"}, {"recurrence", "Edm.Boolean"}, {"recurrenceRule", "Edm.String"}}
    Private ReadOnly Required As String() = {"subject", "startTime", "endTime"}
    Private BaseUri As String
    Private NextId As Integer = 1
    Private LastVersion As Long

    ''' <summary>A refusal: the status and message sent back as an OData error.</summary>
    Private NotInheritable Class ServiceError
        Inherits Exception
        Public ReadOnly Status As Integer
        Public Sub New(status As Integer, message As String)
            MyBase.New(message)
            Me.Status = status
        End Sub
    End Class

    Sub Main(args As String())
        BaseUri = "http://127.0.0.1:" & Integer.Parse(args(0), CultureInfo.InvariantCulture).ToString(CultureInfo.InvariantCulture) & RootPath
        Dim listener As New HttpListener()
        listener.Prefixes.Add(BaseUri)
        listener.Start()
        Console.WriteLine("ScheduleService listening on " & BaseUri)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Handle(context)
            Catch ex As Exception
                Console.Error.WriteLine("ScheduleService: " & ex.ToString())
                context.Response.Abort()
            End Try
        Loop
    End Sub

    Private Sub Handle(context As HttpListenerContext)
        Try
            Route(context)
        Catch ex As ServiceError
            Dim message As New JObject(New JProperty("lang", "en-US"), New JProperty("value", ex.Message))
            Reply(context, ex.Status, New JObject(New JProperty("error", New JObject(New JProperty("code", ""), New JProperty("message", message)))), Nothing)
        End Try
    End Sub

    Private Sub Route(context As HttpListenerContext)
        Dim request As HttpListenerRequest = context.Request
        Dim method As String = request.HttpMethod.ToUpperInvariant()
        If method = "POST" AndAlso request.Headers("X-HTTP-Method") IsNot Nothing Then method = request.Headers("X-HTTP-Method").ToUpperInvariant()
        Dim path As String = Uri.UnescapeDataString(request.Url.AbsolutePath)
        Dim resource As String = If(path.StartsWith(RootPath, StringComparison.OrdinalIgnoreCase), path.Substring(RootPath.Length), path)
        ' Only the Schedules set and Schedules(n) are routed, so $metadata gets a 404 here, where
        ' an OData v3 service answers it with the service's metadata document.
        Dim match As Match = Regex.Match(resource, "^Schedules(\((\d+)\))?$")
        Dim id As Integer
        If Not match.Success OrElse (match.Groups(2).Success AndAlso Not Integer.TryParse(match.Groups(2).Value, id)) Then
            Throw New ServiceError(404, "Resource not found for the segment '" & resource & "'.")
        End If

        If Not match.Groups(2).Success Then
            Select Case method
                Case "GET"
                    ' Query options such as $filter, $orderby, $top and $skip are never read, so
                    ' this GET returns every row in Id order; an OData v3 service applies them to
                    ' the set before replying.
                    Dim results As New JArray(Rows.Values.Select(Function(r) Entity(r)))
                    Reply(context, 200, New JObject(New JProperty("d", New JObject(New JProperty("results", results)))), Nothing)
                Case "POST"
                    Dim row As New JObject(New JProperty("Id", 0))
                    Apply(row, ReadBody(request), True)
                    row("Id") = NextId
                    NextId += 1
                    Stamp(row, True)
                    Rows.Add(CInt(row("Id")), row)
                    context.Response.AddHeader("Location", UriOf(row))
                    ReplyEntity(context, 201, row)
                Case Else
                    Throw New ServiceError(405, "Method " & method & " is not allowed on Schedules.")
            End Select
            Return
        End If

        Dim current As JObject = Nothing
        If Not Rows.TryGetValue(id, current) Then Throw New ServiceError(404, "Resource not found for the segment '" & resource & "'.")
        Select Case method
            Case "GET"
                ReplyEntity(context, 200, current)
            Case "MERGE", "PUT"
                CheckIfMatch(request, current)
                Dim row = DirectCast(current.DeepClone(), JObject)
                Apply(row, ReadBody(request), method = "PUT")
                Stamp(row, False)
                Rows(id) = row
                ReplyEntity(context, 200, row)
            Case "DELETE"
                CheckIfMatch(request, current)
                Rows.Remove(id)
                Reply(context, 204, Nothing, Nothing)
            Case Else
                Throw New ServiceError(405, "Method " & method & " is not allowed on Schedules(" & id & ").")
        End Select
    End Sub

    ''' <summary>Copies the writable properties of the body into the row (PUT: absent ones become null) and
    ''' checks them against the model: types, MaxLength 255, not-null.</summary>
    Private Sub Apply(row As JObject, body As JObject, replace As Boolean)
        For Each field In Writable
            Dim value As JToken = body(field.Key)
            If value Is Nothing Then
                If replace Then row(field.Key) = JValue.CreateNull()
                Continue For
            End If
            Dim valid As Boolean
            Select Case field.Value
                Case "Edm.String"
                    valid = value.Type = JTokenType.String AndAlso CStr(value).Length <= 255
                Case "Edm.Boolean"
                    valid = value.Type = JTokenType.Boolean
                Case Else
                    valid = value.Type = JTokenType.String AndAlso Regex.IsMatch(CStr(value), "^/Date\(-?\d+\)/$")
            End Select
            If Not valid AndAlso value.Type <> JTokenType.Null Then
                Throw New ServiceError(400, "The value of property '" & field.Key & "' is not a valid " & field.Value & " (strings at most 255 characters).")
            End If
            row(field.Key) = value
        Next
        For Each name In Required
            If row(name).Type = JTokenType.Null Then Throw New ServiceError(400, "The property '" & name & "' is required and cannot be null.")
        Next
    End Sub

    ''' <summary>Audit fields (user Environment.UserName, time DateTimeOffset.Now) and a new RowVersion.</summary>
    Private Sub Stamp(row As JObject, created As Boolean)
        Dim now As String = DateTimeOffset.Now.ToString("o", CultureInfo.InvariantCulture)
        If created Then
            row("CreatedBy") = Environment.UserName
            row("Created") = now
        End If
        row("ModifiedBy") = Environment.UserName
        row("Modified") = now
        LastVersion += 1
        Dim version As Byte() = BitConverter.GetBytes(LastVersion)
        If BitConverter.IsLittleEndian Then Array.Reverse(version)
        row("RowVersion") = Convert.ToBase64String(version)
    End Sub

    ''' <summary>W/"X'hex of RowVersion'", as OData writes an etag from a binary concurrency token.</summary>
    Private Function ETagOf(row As JObject) As String
        Return "W/""X'" & BitConverter.ToString(Convert.FromBase64String(CStr(row("RowVersion")))).Replace("-", "") & "'"""
    End Function

    Private Sub CheckIfMatch(request As HttpListenerRequest, row As JObject)
        Dim ifMatch As String = request.Headers("If-Match")
        If ifMatch IsNot Nothing AndAlso ifMatch <> "*" AndAlso ifMatch <> ETagOf(row) Then
            Throw New ServiceError(412, "The etag value in the request header does not match with the current etag value of the object.")
        End If
    End Sub

    Private Function UriOf(row As JObject) As String
        Return BaseUri & "Schedules(" & CInt(row("Id")).ToString(CultureInfo.InvariantCulture) & ")"
    End Function

    Private Function Entity(row As JObject) As JObject
        Dim metadata As New JObject(New JProperty("uri", UriOf(row)), New JProperty("type", "LightSwitchApplication.Schedule"), New JProperty("etag", ETagOf(row)))
        Dim result As New JObject(New JProperty("__metadata", metadata))
        For Each prop In row.Properties()
            result.Add(prop.Name, prop.Value.DeepClone())
        Next
        Return result
    End Function

    Private Sub ReplyEntity(context As HttpListenerContext, status As Integer, row As JObject)
        Reply(context, status, New JObject(New JProperty("d", Entity(row))), ETagOf(row))
    End Sub

    Private Function ReadBody(request As HttpListenerRequest) As JObject
        Dim text As String
        Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
            text = reader.ReadToEnd()
        End Using
        Try
            Using reader As New JsonTextReader(New StringReader(text)) With {.DateParseHandling = DateParseHandling.None}
                Return JObject.Load(reader)
            End Using
        Catch ex As JsonException
            Throw New ServiceError(400, "The request body is not a JSON object: " & ex.Message)
        End Try
    End Function

    ''' <summary>Writes the status, the ETag header when given and the body as JSON with every "/" written "\/".</summary>
    Private Sub Reply(context As HttpListenerContext, status As Integer, body As JObject, etag As String)
        Dim response As HttpListenerResponse = context.Response
        response.StatusCode = status
        response.AddHeader("DataServiceVersion", "2.0;")
        If etag IsNot Nothing Then response.AddHeader("ETag", etag)
        If body IsNot Nothing Then
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(body.ToString(Formatting.None).Replace("/", "\/"))
            response.ContentType = "application/json;odata=verbose;charset=utf-8"
            response.ContentLength64 = bytes.Length
            response.OutputStream.Write(bytes, 0, bytes.Length)
        End If
        response.Close()
    End Sub
End Module
