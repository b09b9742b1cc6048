Namespace Implementation
    ''' <summary>
    ''' Entity Framework entity behind the Schedule entity of ApplicationData.
    ''' </summary>
    <Global.System.Serializable(),
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Schedule")>
    Public Class Schedule
        Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
        Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation
        Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation

#Region "Simple Properties"

        ''' <summary>
        ''' Id is the only property whose setter compares before reporting. Assigning 5 when Id is
        ''' already 5 raises no change notifications, whereas the other setters report even an
        ''' unchanged value.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Id() As Integer
            Get
                Return _Id
            End Get
            Set(ByVal value As Integer)
                ' An equal value skips this block, so no Changing and Changed pair is reported and
                ' this assignment does not mark the entity modified.
                If (_Id <> value) Then
                    ReportPropertyChanging("Id")
                    _Id = value
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property
        ''' <summary>
        ''' Backing field read and written only through Id; the EF attributes sit on the property,
        ''' so state tracking sees changes to this field only through the setter.
        ''' </summary>
        Private _Id As Integer

        ''' <summary>
        ''' Marked IsNullable False in the model, and one of the five values CreateSchedule takes as
        ''' required.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property subject() As String
            Get
                Return _subject
            End Get
            Set(ByVal value As String)
                ' ReportPropertyChanging comes before the write and ReportPropertyChanged after
                ' it, so the change tracker can capture the original value before it is replaced;
                ' swapping the order would lose that value.
                ReportPropertyChanging("subject")
                _subject = value
                ReportPropertyChanged("subject")
            End Set
        End Property
        Private _subject As String

        ''' <summary>
        ''' Both times are non-nullable Date values, so an unset one holds Date's default rather
        ''' than Nothing.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property startTime() As Date
            Get
                Return _startTime
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("startTime")
                _startTime = value
                ReportPropertyChanged("startTime")
            End Set
        End Property
        Private _startTime As Date

        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property endTime() As Date
            Get
                Return _endTime
            End Get
            Set(ByVal value As Date)
                ReportPropertyChanging("endTime")
                _endTime = value
                ReportPropertyChanged("endTime")
            End Set
        End Property
        Private _endTime As Date

        ''' <summary>
        ''' A nullable Boolean, where Nothing means no value was stored and is distinct from False;
        ''' callers that test it need HasValue or a default.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property allDay() As Global.System.Nullable(Of Boolean)
            Get
                Return _allDay
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                ReportPropertyChanging("allDay")
                _allDay = value
                ReportPropertyChanged("allDay")
            End Set
        End Property
        Private _allDay As Global.System.Nullable(Of Boolean)

        ''' <summary>
        ''' Like allDay, this holds three states: True, False or Nothing.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property recurrence() As Global.System.Nullable(Of Boolean)
            Get
                Return _recurrence
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                ReportPropertyChanging("recurrence")
                _recurrence = value
                ReportPropertyChanged("recurrence")
            End Set
        End Property
        Private _recurrence As Global.System.Nullable(Of Boolean)

        ''' <summary>
        ''' A nullable string kept independent of recurrence; the setters do not tie the two
        ''' together, so either can be set without the other.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property recurrenceRule() As String
            Get
                Return _recurrenceRule
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("recurrenceRule")
                _recurrenceRule = value
                ReportPropertyChanged("recurrenceRule")
            End Set
        End Property
        Private _recurrenceRule As String

        ''' <summary>
        ''' The four audit properties are nullable. They are writable through
        ''' ICreatedModifiedPropertiesImplementation below, while IImplementation exposes them
        ''' read-only.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property CreatedBy() As String
            Get
                Return _CreatedBy
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("CreatedBy")
                _CreatedBy = value
                ReportPropertyChanged("CreatedBy")
            End Set
        End Property
        Private _CreatedBy As String

        ''' <summary>
        ''' DateTimeOffset keeps the offset with the timestamp, unlike the Date used for startTime
        ''' and endTime.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Created() As Global.System.Nullable(Of Global.System.DateTimeOffset)
            Get
                Return _Created
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                ReportPropertyChanging("Created")
                _Created = value
                ReportPropertyChanged("Created")
            End Set
        End Property
        Private _Created As Global.System.Nullable(Of Global.System.DateTimeOffset)

        ''' <summary>
        ''' ModifiedBy and Modified mirror CreatedBy and Created. Nothing in this class fills them,
        ''' so their values come only from writes through the audit interface or the public setters.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property ModifiedBy() As String
            Get
                Return _ModifiedBy
            End Get
            Set(ByVal value As String)
                ReportPropertyChanging("ModifiedBy")
                _ModifiedBy = value
                ReportPropertyChanged("ModifiedBy")
            End Set
        End Property
        Private _ModifiedBy As String

        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset)
            Get
                Return _Modified
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                ReportPropertyChanging("Modified")
                _Modified = value
                ReportPropertyChanged("Modified")
            End Set
        End Property
        Private _Modified As Global.System.Nullable(Of Global.System.DateTimeOffset)

        ''' <summary>
        ''' A non-nullable byte array. The getter returns it through StructuralObject.GetValidValue
        ''' instead of returning the raw field, unlike every other getter here, so callers get what
        ''' that helper yields rather than _RowVersion itself.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
         Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property RowVersion() As Byte()
            Get
                ' GetValidValue runs on every read, including reads made through
                ' IImplementation_RowVersion, which calls this getter.
                Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(ByVal value As Byte())
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property
        ''' <summary>
        ''' Holds whatever array the setter or CreateSchedule passes; no length or content check is
        ''' made here.
        ''' </summary>
        Private _RowVersion As Byte()

#End Region

#Region "Factory Method"

        ''' <summary>
        ''' Builds a detached entity from the values the model marks non-nullable; allDay,
        ''' recurrence, recurrenceRule and the audit fields keep their defaults (Nothing). Each
        ''' assignment runs through a property setter, so notifications fire, but no host is set
        ''' yet, so only the base handler sees them.
        ''' </summary>
        Public Shared Function CreateSchedule(ByVal id As Integer, ByVal subject As String, ByVal startTime As Date, ByVal endTime As Date, ByVal rowVersion As Byte()) As Schedule
            Dim newSchedule As New Schedule()
            newSchedule.Id = id
            newSchedule.subject = subject
            newSchedule.startTime = startTime
            newSchedule.endTime = endTime
            newSchedule.RowVersion = rowVersion
            Return newSchedule
        End Function

#End Region

#Region "ICreatedModifiedPropertiesImplementation Interface Support"

        ''' <summary>
        ''' Private members reachable only through the interface. Each forwards to the public
        ''' property, so writes still go through ReportPropertyChanging and ReportPropertyChanged.
        ''' </summary>
        Private Property ICreatedModifiedPropertiesImplementation_CreatedBy() As String Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set(ByVal value As String)
                Me.CreatedBy = value
            End Set
        End Property

        ''' <summary>
        ''' Writing Created here runs the public setter, so the change is reported like any direct
        ''' assignment.
        ''' </summary>
        Private Property ICreatedModifiedPropertiesImplementation_Created() As Global.System.Nullable(Of Global.System.DateTimeOffset) Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Me.Created
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                Me.Created = value
            End Set
        End Property

        Private Property ICreatedModifiedPropertiesImplementation_ModifiedBy() As String Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set(ByVal value As String)
                Me.ModifiedBy = value
            End Set
        End Property

        ''' <summary>
        ''' The last of the four writable audit members. Together they let code that holds only the
        ''' interface stamp creation and modification data.
        ''' </summary>
        Private Property ICreatedModifiedPropertiesImplementation_Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset) Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
            Get
                Return Me.Modified
            End Get
            Set(ByVal value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                Me.Modified = value
            End Set
        End Property

#End Region

#Region "Interface Implementation"

        ''' <summary>
        ''' Each IImplementation member forwards to the matching public property, so reads and
        ''' writes made through the interface behave like direct ones, notifications included.
        ''' </summary>
        Private Property IImplementation_Id() As Integer Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
            Set(ByVal value As Integer)
                ' Setting Id through the interface keeps the equality check of the Id setter, so
                ' an unchanged value raises no notifications.
                Me.Id = value
            End Set
        End Property

        Private Property IImplementation_subject() As String Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.subject
            Get
                Return Me.subject
            End Get
            Set(ByVal value As String)
                Me.subject = value
            End Set
        End Property

        ''' <summary>
        ''' startTime and endTime forward independently; nothing here checks one against the other.
        ''' </summary>
        Private Property IImplementation_startTime() As Date Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.startTime
            Get
                Return Me.startTime
            End Get
            Set(ByVal value As Date)
                Me.startTime = value
            End Set
        End Property

        Private Property IImplementation_endTime() As Date Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.endTime
            Get
                Return Me.endTime
            End Get
            Set(ByVal value As Date)
                Me.endTime = value
            End Set
        End Property

        Private Property IImplementation_allDay() As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.allDay
            Get
                Return Me.allDay
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                Me.allDay = value
            End Set
        End Property

        Private Property IImplementation_recurrence() As Global.System.Nullable(Of Boolean) Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.recurrence
            Get
                Return Me.recurrence
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                Me.recurrence = value
            End Set
        End Property

        ''' <summary>
        ''' Forwards Nothing unchanged, since recurrenceRule is nullable.
        ''' </summary>
        Private Property IImplementation_recurrenceRule() As String Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.recurrenceRule
            Get
                Return Me.recurrenceRule
            End Get
            Set(ByVal value As String)
                Me.recurrenceRule = value
            End Set
        End Property

        ''' <summary>
        ''' Read-only here, so through IImplementation the audit fields can be read but not
        ''' assigned. Assignments go through ICreatedModifiedPropertiesImplementation or the public
        ''' setters.
        ''' </summary>
        Private ReadOnly Property IImplementation_CreatedBy() As String Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
        End Property

        Private ReadOnly Property IImplementation_Created() As Global.System.Nullable(Of Global.System.DateTimeOffset) Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.Created
            Get
                Return Me.Created
            End Get
        End Property

        Private ReadOnly Property IImplementation_ModifiedBy() As String Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
        End Property

        ''' <summary>
        ''' Returns the current Modified value, which is Nothing if no stamp has been written.
        ''' </summary>
        Private ReadOnly Property IImplementation_Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset) Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.Modified
            Get
                Return Me.Modified
            End Get
        End Property

        ''' <summary>
        ''' RowVersion is writable through IImplementation, unlike the audit fields, and its reads
        ''' go through the GetValidValue getter.
        ''' </summary>
        Private Property IImplementation_RowVersion() As Byte() Implements Global.LightSwitchApplication.Schedule.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
            Set(ByVal value As Byte())
                Me.RowVersion = value
            End Set
        End Property

#End Region

#Region "INotifyPropertyChanged Implementation"

        ''' <summary>
        ''' Nothing until Initialize runs. OnPropertyChanged checks it, so notifications raised
        ''' before then reach only the EF base.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        ''' <summary>
        ''' Exposes the host given to Initialize, or Nothing if Initialize has not been called.
        ''' </summary>
        Private ReadOnly Property Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host used for forwarding; calling this again replaces the earlier host, and
        ''' passing Nothing stops forwarding.
        ''' </summary>
        Private Sub Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            Me.__host = host
        End Sub

        ''' <summary>
        ''' Called by the EF base from ReportPropertyChanged; the base handler runs first, then the
        ''' same property name is passed on to the host.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
            ' Keeps the base PropertyChanged event raised, so subscribers to the entity itself are
            ' notified whether or not a host exists.
            MyBase.OnPropertyChanged(propertyName)
            ' Example: setting subject on an entity built by CreateSchedule before Initialize
            ' raises only the base event; after Initialize(host), the same assignment also calls
            ' host.RaisePropertyChanged("subject").
            If Me.__host IsNot Nothing Then
                ' Only the property name is passed on, not the old or new value.
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

    End Class
End Namespace
