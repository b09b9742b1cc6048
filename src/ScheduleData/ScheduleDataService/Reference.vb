' Client-side access to an OData service that exposes one entity set, Schedules, built on the
' System.Data.Services.Client DataServiceContext. ApplicationData is created with the service root
' URI and speaks protocol V3. It maps client type names to and from the service namespace
' LightSwitchApplication, and it supplies an entity model parsed once from an embedded EDMX
' string. Callers read through the Schedules query and queue inserts with AddToSchedules. Schedule
' is a plain property bag whose members mirror the entity type described in that EDMX.
Option Strict On
Option Explicit On


Imports LightSwitchApplication
Namespace Global.ScheduleData.ScheduleDataService
    
    '''<summary>
    '''There are no comments for ApplicationData in the schema.
    '''</summary>
    Public Class ApplicationData
        Inherits Global.System.Data.Services.Client.DataServiceContext
        
        '''<summary>
        '''Initialize a new ApplicationData object.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Sub New(ByVal serviceRoot As Global.System.Uri)
            ' Fixing protocol V3 lets the context use the V3 features that the embedded model
            ' allows through MaxDataServiceVersion.
            MyBase.New(serviceRoot, Global.System.Data.Services.Common.DataServiceProtocolVersion.V3)
            ' ResolveName and ResolveType must stay mirror images, so a Schedule sent under one
            ' wire name comes back as the same client class.
            Me.ResolveName = AddressOf Me.ResolveNameFromType
            Me.ResolveType = AddressOf Me.ResolveTypeFromName
            ' Every context gets the same model instance from GetInstance, so the EDMX text is
            ' parsed once rather than once per context.
            Me.Format.LoadServiceModel = AddressOf GeneratedEdmModel.GetInstance
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Function ResolveTypeFromName(ByVal typeName As String) As Global.System.Type
            ' DefaultResolveType swaps the server namespace prefix for the client namespace and
            ' looks the type up. For example, "LightSwitchApplication.Schedule" becomes
            ' ROOTNAMESPACE & "ScheduleData.ScheduleDataService.Schedule".
            Dim resolvedType As Global.System.Type = Me.DefaultResolveType(typeName, "LightSwitchApplication", ApplicationData.ROOTNAMESPACE & "ScheduleData.ScheduleDataService")
            If (Not (resolvedType) Is Nothing) Then
                Return resolvedType
            End If
            ' A name with no matching client type resolves to Nothing, which leaves the choice of
            ' type to the caller.
            Return Nothing
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Protected Function ResolveNameFromType(ByVal clientType As Global.System.Type) As String
            ' The comparison ignores case. Types from any other namespace fall through to Nothing
            ' and get no wire name from this resolver.
            If clientType.Namespace.Equals((ApplicationData.ROOTNAMESPACE & "ScheduleData.ScheduleDataService"), Global.System.StringComparison.OrdinalIgnoreCase) Then
                ' Only the simple class name is kept, so a client Schedule is written as
                ' "LightSwitchApplication.Schedule", the name that ResolveTypeFromName maps back.
                Return ("LightSwitchApplication." + clientType.Name)
            End If
            Return Nothing
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public ReadOnly Property Schedules() As Global.System.Data.Services.Client.DataServiceQuery(Of Schedule)
            Get
                ' The query object is created on first use and cached, so each context hands back
                ' the same DataServiceQuery instance; it does not fetch data until it is
                ' enumerated or executed.
                If (Me._Schedules Is Nothing) Then
                    ' "Schedules" must match the EntitySet name in the embedded model and the set
                    ' name used by AddToSchedules.
                    Me._Schedules = MyBase.CreateQuery(Of Schedule)("Schedules")
                End If
                Return Me._Schedules
            End Get
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Schedules As Global.System.Data.Services.Client.DataServiceQuery(Of Schedule)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Sub AddToSchedules(ByVal schedule As Schedule)
            ' The entity is only tracked as Added in this context under the Schedules set; nothing
            ' reaches the service until the context's changes are saved.
            MyBase.AddObject("Schedules", schedule)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private Shared ROOTNAMESPACE As String = GetType(ApplicationData).Namespace.Remove(GetType(ApplicationData).Namespace.LastIndexOf("ScheduleData.ScheduleDataService"))
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private MustInherit Class GeneratedEdmModel
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Private Const ModelPart0 As String = "<edmx:Edmx Version=""1.0"" xmlns:edmx=""http://schemas.microsoft.com/ado/2007/06/edmx"">" &
            "<edmx:DataServices xmlns:m=""http://schemas.microsoft.com/ado/2007/08/dataservices/metadata"" m:DataServiceVersion=""1.0"" m:MaxDataServiceVersion=""3.0"">" &
            "<Schema xmlns:annotation=""http://schemas.microsoft.com/ado/2009/02/edm/annotation"" Namespace=""LightSwitchApplication"" Alias=""Self"" xmlns=""http://schemas.microsoft.com/ado/2008/09/edm""><Enti" &
            "tyType Name=""Schedule""><Key><PropertyRef Name=""Id"" /></Key><Property Name=""Id"" " &
            "Type=""Edm.Int32"" Nullable=""false"" annotation:StoreGeneratedPattern=""Identity"" /><Property Name=""subj" &
            "ect"" Type=""Edm.String"" Nullable=""false"" MaxLength=""255"" /><Property Name=""startTime"" Type=""E" &
            "dm.DateTime"" Nullable=""false"" /><Property Name=""endTime"" Type=""Edm.DateTime"" Nullable=""false"" /" &
            "><Property Name=""allDay"" Type=""Edm.Boolean"" /><Property Name=""recurrence"" Type=""Ed" &
            "m.Boolean"" /><Property Name=""recurrenceRule"" Type=""Edm.String"" MaxLength=""255"" /><Property Na" &
            "me=""CreatedBy"" Type=""Edm.String"" MaxLength=""255"" /><Property Name=""Created"" Type=""Edm.DateTim" &
            "eOffset"" /><Property Name=""ModifiedBy"" Type=""Edm.String"" MaxLength=""255"" /><Property N" &
            "ame=""Modified"" Type=""Edm.DateTimeOffset"" /><Property Name=""RowVersion"" Type=""Edm.Binary"" " &
            "Nullable=""false"" ConcurrencyMode=""Fixed"" annotation:StoreGeneratedPattern=""Computed"" /></EntityTyp" &
            "e><EntityContainer Name=""ApplicationData"" m:IsDefaultEntityContainer=""true""><EntitySet Na" &
            "me=""Schedules"" EntityType=""LightSwitchApplication.Schedule"" /></EntityContainer></Schema></ed" &
            "mx:DataServices></edmx:Edmx>"
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Private Shared ParsedModel As Global.Microsoft.Data.Edm.IEdmModel = GeneratedEdmModel.LoadModelFromString
            
            Protected Sub New()
                MyBase.New
            End Sub
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Private Shared Function GetConcatenatedEdmxString() As String
                ' The model text is a single part, so the concatenation returns ModelPart0
                ' unchanged.
                Return String.Concat(New String() {GeneratedEdmModel.ModelPart0})
            End Function
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Public Shared Function GetInstance() As Global.Microsoft.Data.Edm.IEdmModel
                ' Returns the already parsed model, so repeated calls cost nothing and share one
                ' instance.
                Return GeneratedEdmModel.ParsedModel
            End Function
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Private Shared Function LoadModelFromString() As Global.Microsoft.Data.Edm.IEdmModel
                ' The reader reads straight from the in-memory model string and never touches the
                ' network or the file system.
                Dim reader As Global.System.Xml.XmlReader = GeneratedEdmModel.CreateXmlReader(GeneratedEdmModel.GetConcatenatedEdmxString)
                Try
                    Return Global.Microsoft.Data.Edm.Csdl.EdmxReader.Parse(reader)
                Finally
                    ' The Finally releases the reader whether Parse returns or throws.
                    reader.Dispose()
                End Try
            End Function
            
            <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
            Private Shared Function CreateXmlReader(ByVal edmxToParse As String) As Global.System.Xml.XmlReader
                ' A StringReader feeds the text to an XmlReader created with default settings.
                Return Global.System.Xml.XmlReader.Create(New Global.System.IO.StringReader(edmxToParse))
            End Function
        End Class
    End Class
    
    '''<summary>
    '''There are no comments for Schedule in the schema.
    '''</summary>
    <Global.System.Data.Services.Common.DataServiceKeyAttribute("Id")>  _
    Public Class Schedule
        
        '''<summary>
        '''Create a new Schedule object.
        '''</summary>
        '''<param name="ID">Initial value of Id.</param>
        '''<param name="subject">Initial value of subject.</param>
        '''<param name="startTime">Initial value of startTime.</param>
        '''<param name="endTime">Initial value of endTime.</param>
        '''<param name="rowVersion">Initial value of RowVersion.</param>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Shared Function CreateSchedule(ByVal ID As Integer, ByVal subject As String, ByVal startTime As Date, ByVal endTime As Date, ByVal rowVersion() As Byte) As Schedule
            ' Only the members the model marks as non-nullable are set. The nullable and audit
            ' members stay Nothing until assigned.
            Dim newSchedule As Schedule = New Schedule()
            ' The model marks Id as store-generated, so the value given for a new entity may be
            ' replaced by the one the service assigns.
            newSchedule.Id = ID
            newSchedule.subject = subject
            newSchedule.startTime = startTime
            newSchedule.endTime = endTime
            ' The caller's array is stored through the setter without a copy.
            newSchedule.RowVersion = rowVersion
            Return newSchedule
        End Function
        
        '''<summary>
        '''There are no comments for Property Id in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Id() As Integer
            Get
                ' Id is the key named in DataServiceKeyAttribute, and the context uses it to
                ' identify tracked entities.
                Return Me._Id
            End Get
            Set
                Me._Id = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Id As Integer
        
        '''<summary>
        '''There are no comments for Property subject in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property subject() As String
            Get
                ' The model limits subject to 255 characters and disallows null, but this class
                ' accepts any string, including Nothing.
                Return Me._subject
            End Get
            Set
                Me._subject = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _subject As String
        
        '''<summary>
        '''There are no comments for Property startTime in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property startTime() As Date
            Get
                ' startTime and endTime are Date values, matching the model's Edm.DateTime, unlike
                ' the DateTimeOffset audit fields.
                Return Me._startTime
            End Get
            Set
                Me._startTime = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _startTime As Date
        
        '''<summary>
        '''There are no comments for Property endTime in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property endTime() As Date
            Get
                ' Nothing here checks that endTime falls on or after startTime.
                Return Me._endTime
            End Get
            Set
                Me._endTime = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _endTime As Date
        
        '''<summary>
        '''There are no comments for Property allDay in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property allDay() As Global.System.Nullable(Of Boolean)
            Get
                ' Nothing stands for a missing value, which the model allows because allDay has no
                ' Nullable="false".
                Return Me._allDay
            End Get
            Set
                Me._allDay = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _allDay As Global.System.Nullable(Of Boolean)
        
        '''<summary>
        '''There are no comments for Property recurrence in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property recurrence() As Global.System.Nullable(Of Boolean)
            Get
                ' Like allDay, recurrence is nullable, so code reading it has to handle Nothing as
                ' well as True and False.
                Return Me._recurrence
            End Get
            Set
                Me._recurrence = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _recurrence As Global.System.Nullable(Of Boolean)
        
        '''<summary>
        '''There are no comments for Property recurrenceRule in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property recurrenceRule() As String
            Get
                ' recurrenceRule is stored and returned as an opaque string of up to 255
                ' characters; this class does not interpret it.
                Return Me._recurrenceRule
            End Get
            Set
                Me._recurrenceRule = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _recurrenceRule As String
        
        '''<summary>
        '''There are no comments for Property CreatedBy in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property CreatedBy() As String
            Get
                ' CreatedBy, Created, ModifiedBy and Modified are all optional in the model, and
                ' CreateSchedule leaves them unset.
                Return Me._CreatedBy
            End Get
            Set
                Me._CreatedBy = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _CreatedBy As String
        
        '''<summary>
        '''There are no comments for Property Created in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Created() As Global.System.Nullable(Of Global.System.DateTimeOffset)
            Get
                ' Created keeps its offset as an Edm.DateTimeOffset, so instants from different
                ' time zones stay comparable.
                Return Me._Created
            End Get
            Set
                Me._Created = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Created As Global.System.Nullable(Of Global.System.DateTimeOffset)
        
        '''<summary>
        '''There are no comments for Property ModifiedBy in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property ModifiedBy() As String
            Get
                Return Me._ModifiedBy
            End Get
            Set
                Me._ModifiedBy = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _ModifiedBy As String
        
        '''<summary>
        '''There are no comments for Property Modified in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset)
            Get
                ' Modified has the same nullable DateTimeOffset type as Created, with no link
                ' between the two enforced here.
                Return Me._Modified
            End Get
            Set
                Me._Modified = value
            End Set
        End Property
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _Modified As Global.System.Nullable(Of Global.System.DateTimeOffset)
        
        '''<summary>
        '''There are no comments for Property RowVersion in the schema.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Public Property RowVersion() As Byte()
            Get
                If (Not (Me._RowVersion) Is Nothing) Then
                    ' The getter hands out a fresh copy on every read, so changing a returned
                    ' array never alters the stored version.
                    Return CType(Me._RowVersion.Clone,Byte())
                Else
                    Return Nothing
                End If
            End Get
            Set
                ' The setter keeps the caller's array itself, so later changes to that array do
                ' show through the next get.
                Me._RowVersion = value
            End Set
        End Property
        ''' <summary>
        ''' In the model RowVersion is computed by the store and marked ConcurrencyMode Fixed, so
        ''' the value held here is the one compared when an update is checked for concurrency.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Services.Design", "1.0.0")>  _
        Private _RowVersion() As Byte
    End Class
End Namespace
