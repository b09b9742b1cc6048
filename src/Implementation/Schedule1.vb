' Defines the server-side Entity Framework class for the Schedule1 entity, a record with a
' subject, start and end times, all-day and recurrence flags, audit fields and a row version. Each
' mapped property setter brackets its field write with ReportPropertyChanging and
' ReportPropertyChanged, so Entity Framework sees the change. The OnPropertyChanged override at
' the end then forwards the property name to a LightSwitch host. That host is Nothing until
' Initialize is called, so changes made earlier, such as in CreateSchedule1, reach only the base
' event. The private members near the end expose the same fields through the IImplementation
' interface of LightSwitchApplication.Schedule1.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.ServerGenerated
Imports Microsoft.LightSwitch.ServerGenerated.Implementation


Namespace Implementation
    ''' <summary>
    ''' Defines the implementation of the Edm Generated Class .
    ''' </summary>
    <Global.System.Serializable(),
     Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"),
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
    Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="Schedule1")>
    Public Class Schedule1
        Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
        Implements Global.LightSwitchApplication.Schedule1.DetailsClass.IImplementation
        Implements Global.Microsoft.LightSwitch.Internal.IAstoriaEntityImplementation

#Region "Simple Properties"
    
        ''' <summary>
        ''' There are no comments for Property Id in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property Id() As Integer
                    Get
                        Return _Id
                    End Get
                    Set
                        ' Only the key property skips notification when the value is unchanged:
                        ' writing 5 over 5 raises nothing. Every other mapped property setter in
                        ' this class reports a change even when the new value equals the old one.
                        If (_Id <> value) Then
                            ' ReportPropertyChanging runs before the write and
                            ' ReportPropertyChanged after it; Entity Framework expects this
                            ' pairing around every change of a tracked property.
                            ReportPropertyChanging("Id")
                            _Id = value
                            ReportPropertyChanged("Id")
                        End If
                    End Set
                End Property
                ''' <summary>
                ''' Backing store of the entity key; it holds 0 until something assigns it.
                ''' </summary>
                Private _Id As Integer

        ''' <summary>
        ''' There are no comments for Property subject in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property subject() As String
                    Get
                        Return _subject
                    End Get
                    Set
                        ' The setter performs no check of its own and stores whatever string it
                        ' receives, Nothing included, although the attribute declares subject
                        ' non-nullable.
                        ReportPropertyChanging("subject")
                        _subject = value
                        ReportPropertyChanged("subject")
                    End Set
                End Property
                Private _subject As String

        ''' <summary>
        ''' There are no comments for Property startTime in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property startTime() As Date
                    Get
                        Return _startTime
                    End Get
                    Set
                        ' No ordering between startTime and endTime is checked here. Each setter
                        ' stores its value on its own, so this class accepts an end before the
                        ' start.
                        ReportPropertyChanging("startTime")
                        _startTime = value
                        ReportPropertyChanged("startTime")
                    End Set
                End Property
                Private _startTime As Date

        ''' <summary>
        ''' There are no comments for Property endTime in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property endTime() As Date
                    Get
                        Return _endTime
                    End Get
                    Set
                        ' endTime follows the same unconditional pattern as startTime; assigning
                        ' the same Date twice still produces two Changing/Changed pairs.
                        ReportPropertyChanging("endTime")
                        _endTime = value
                        ReportPropertyChanged("endTime")
                    End Set
                End Property
                Private _endTime As Date

        ''' <summary>
        ''' There are no comments for Property allDay in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property allDay() As Global.System.Nullable(Of Boolean)
                    Get
                        Return _allDay
                    End Get
                    Set
                        ' allDay is a Nullable(Of Boolean), so it has three states: True, False
                        ' and Nothing. Nothing is also its value on a freshly created object.
                        ReportPropertyChanging("allDay")
                        _allDay = value
                        ReportPropertyChanged("allDay")
                    End Set
                End Property
                Private _allDay As Global.System.Nullable(Of Boolean)

        ''' <summary>
        ''' There are no comments for Property recurrence in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
        Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property recurrence() As Global.System.Nullable(Of Boolean)
            Get
                Return _recurrence
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                ' recurrence and recurrenceRule are separate fields that can be set on their own;
                ' nothing here ties a rule string to the flag being True.
                ReportPropertyChanging("recurrence")
                _recurrence = value
                ReportPropertyChanged("recurrence")
            End Set
        End Property
        ''' <summary>
        ''' Defaults to Nothing, like every nullable field in this class.
        ''' </summary>
        Private _recurrence As Global.System.Nullable(Of Boolean)

        ''' <summary>
        ''' There are no comments for Property recurrenceRule in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
        Global.System.Runtime.Serialization.DataMemberAttribute()>
        Public Property recurrenceRule() As String
            Get
                Return _recurrenceRule
            End Get
            Set(ByVal value As String)
                ' The setter applies no format or length check to recurrenceRule; the string is
                ' stored exactly as given, Nothing included.
                ReportPropertyChanging("recurrenceRule")
                _recurrenceRule = value
                ReportPropertyChanged("recurrenceRule")
            End Set
        End Property
        Private _recurrenceRule As String

        ''' <summary>
        ''' There are no comments for Property CreatedBy in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property CreatedBy() As String
                    Get
                        Return _CreatedBy
                    End Get
                    Set
                        ' The four audit properties are plain nullable mapped fields here, and
                        ' this class does not fill them itself.
                        ReportPropertyChanging("CreatedBy")
                        _CreatedBy = value
                        ReportPropertyChanged("CreatedBy")
                    End Set
                End Property
                Private _CreatedBy As String

        ''' <summary>
        ''' There are no comments for Property Created in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property Created() As Global.System.Nullable(Of Global.System.DateTimeOffset)
                    Get
                        Return _Created
                    End Get
                    Set
                        ' Created and Modified use DateTimeOffset, which keeps the offset with the
                        ' time, unlike startTime and endTime, which are plain Date values.
                        ReportPropertyChanging("Created")
                        _Created = value
                        ReportPropertyChanged("Created")
                    End Set
                End Property
                Private _Created As Global.System.Nullable(Of Global.System.DateTimeOffset)

        ''' <summary>
        ''' There are no comments for Property ModifiedBy in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property ModifiedBy() As String
                    Get
                        Return _ModifiedBy
                    End Get
                    Set
                        ' ModifiedBy follows the same unconditional pattern; assigning the same
                        ' user name again still reports a change to Entity Framework and to the
                        ' host.
                        ReportPropertyChanging("ModifiedBy")
                        _ModifiedBy = value
                        ReportPropertyChanged("ModifiedBy")
                    End Set
                End Property
                Private _ModifiedBy As String

        ''' <summary>
        ''' There are no comments for Property Modified in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset)
                    Get
                        Return _Modified
                    End Get
                    Set
                        ReportPropertyChanging("Modified")
                        _Modified = value
                        ReportPropertyChanged("Modified")
                    End Set
                End Property
                Private _Modified As Global.System.Nullable(Of Global.System.DateTimeOffset)

        ''' <summary>
        ''' There are no comments for Property RowVersion in the schema.
        ''' </summary>
        <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),
           Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property RowVersion() As Byte()
                    Get
                        ' The getter returns the field through StructuralObject.GetValidValue
                        ' instead of directly, while the setter stores the array reference it is
                        ' given.
                        Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
                    End Get
                    Set
                        ' Writing RowVersion reports a change like any other mapped property, so
                        ' replacing it on a tracked entity marks that property as modified.
                        ReportPropertyChanging("RowVersion")
                        _RowVersion = value
                        ReportPropertyChanged("RowVersion")
                    End Set
                End Property
                ''' <summary>
                ''' Non-nullable in the mapping and set by the factory method; through
                ''' IImplementation it is exposed read-only.
                ''' </summary>
                Private _RowVersion As Byte()

        ''' <summary>
        ''' There are no comments for Property ETag in the schema.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>
                Public Property ETag() As String Implements Global.Microsoft.LightSwitch.Internal.IAstoriaEntityImplementation.ETag
                    Get
                        Return _Microsoft_LightSwitch_ETag
                    End Get
                    Set
                        ' ETag carries no EdmScalarProperty attribute and its setter reports
                        ' nothing, so Entity Framework does not track it as a mapped property. It
                        ' serves the IAstoriaEntityImplementation contract and is included in data
                        ' contract serialization through DataMember.
                        _Microsoft_LightSwitch_ETag = value
                    End Set
                End Property
                ''' <summary>
                ''' The backing field is hidden from debugger variable windows by
                ''' DebuggerBrowsableState.Never.
                ''' </summary>
                <Global.System.Diagnostics.DebuggerBrowsable(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
                Private _Microsoft_LightSwitch_ETag As String
#End Region

#Region "Factory Method"

        ''' <summary>
        ''' Create a new Schedule1 object.
        ''' </summary>
        ''' <param name="id">Initial value of Id.</param>
        ''' <param name="subject">Initial value of the subject property.</param>
        ''' <param name="startTime">Initial value of the startTime property.</param>
        ''' <param name="endTime">Initial value of the endTime property.</param>
        ''' <param name="rowVersion">Initial value of the RowVersion property.</param>

        Public Shared Function CreateSchedule1(id As Integer, subject As String, startTime As Date, endTime As Date, rowVersion As Byte()) As Schedule1

            ' Sets exactly the five properties declared IsNullable:=false; allDay, recurrence,
            ' recurrenceRule and the audit fields stay Nothing. Because the Id setter skips equal
            ' values, CreateSchedule1(0, ...) raises no Id notification, since the field already
            ' holds 0, whereas every other assignment here does notify.
            Dim schedule As New Schedule1()
            schedule.Id = id
            schedule.subject = subject
            schedule.startTime = startTime
            schedule.endTime = endTime
            ' The caller's array becomes the row version as passed; no default is generated here.
            schedule.RowVersion = rowVersion
            Return schedule
        End Function

#End Region

#Region "Interface Implementation"

        ''' <summary>
        ''' Id is read-only through IImplementation, so a caller holding only the interface cannot
        ''' change the key; only the public Id setter can.
        ''' </summary>
        Private ReadOnly Property IImplementation_Id() As Integer Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.Id
            Get
                Return Me.Id
            End Get
        End Property

        ''' <summary>
        ''' The interface properties are private and delegate to the public ones, so writes through
        ''' the interface still run the notifying setters above.
        ''' </summary>
        Private Property IImplementation_subject() As String Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.subject
            Get
                Return Me.subject
            End Get
            Set(ByVal Value As String)
                Me.subject = Value
            End Set
        End Property

        ''' <summary>
        ''' startTime and endTime pass Date values through unchanged in both directions.
        ''' </summary>
        Private Property IImplementation_startTime() As Date Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.startTime
            Get
                Return Me.startTime
            End Get
            Set(ByVal Value As Date)
                Me.startTime = Value
            End Set
        End Property

        Private Property IImplementation_endTime() As Date Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.endTime
            Get
                Return Me.endTime
            End Get
            Set(ByVal Value As Date)
                Me.endTime = Value
            End Set
        End Property

        ''' <summary>
        ''' Nullable values pass through as they are, so Nothing set through the interface reaches
        ''' the field as Nothing.
        ''' </summary>
        Private Property IImplementation_allDay() As System.Nullable(Of Boolean) Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.allDay
            Get
                Return Me.allDay
            End Get
            Set(ByVal Value As Global.System.Nullable(Of Boolean))
                Me.allDay = Value
            End Set
        End Property

        ''' <summary>
        ''' Delegates to recurrence, so the interface sees the same three-state value as the public
        ''' property.
        ''' </summary>
        Private Property IImplementation_recurrence() As System.Nullable(Of Boolean) Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.recurrence
            Get
                Return Me.recurrence
            End Get
            Set(ByVal value As Global.System.Nullable(Of Boolean))
                Me.recurrence = value
            End Set
        End Property

        Private Property IImplementation_recurrenceRule() As String Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.recurrenceRule
            Get
                Return Me.recurrenceRule
            End Get
            Set(ByVal value As String)
                Me.recurrenceRule = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike tbSaleService, this class makes the audit fields writable through IImplementation
        ''' and does not implement ICreatedModifiedPropertiesImplementation.
        ''' </summary>
        Private Property IImplementation_CreatedBy() As String Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set(ByVal Value As String)
                Me.CreatedBy = Value
            End Set
        End Property

        Private Property IImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.Created
            Get
                Return Me.Created
            End Get
            Set(ByVal Value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                Me.Created = Value
            End Set
        End Property

        Private Property IImplementation_ModifiedBy() As String Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set(ByVal Value As String)
                Me.ModifiedBy = Value
            End Set
        End Property

        ''' <summary>
        ''' Writes through the interface go to the public Modified setter and therefore notify the
        ''' host, if one is attached.
        ''' </summary>
        Private Property IImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.Modified
            Get
                Return Me.Modified
            End Get
            Set(ByVal Value As Global.System.Nullable(Of Global.System.DateTimeOffset))
                Me.Modified = Value
            End Set
        End Property

        ''' <summary>
        ''' Together with Id, RowVersion is one of the two read-only interface members; every other
        ''' member is read-write through the interface.
        ''' </summary>
        Private ReadOnly Property IImplementation_RowVersion() As Byte() Implements LightSwitchApplication.Schedule1.DetailsClass.IImplementation.RowVersion
            Get
                Return Me.RowVersion
            End Get
        End Property

#End Region

#Region "INotifyPropertyChanged Implementation"

        ''' <summary>
        ''' Host Interface to Provide Ability to Raise Property Changed.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

        ''' <summary>
        ''' The Host of this Entity Implementation Provides the ability to raise the PropertyChanged Event.
        ''' </summary>
        Private ReadOnly Property Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                ' Returns Nothing until Initialize has run.
                Return Me.__host
            End Get
        End Property

        ''' <summary>
        ''' Initializes the Entity Implementation.
        ''' </summary>
        ''' <param name="host">The IEntityImplementationHost interface that reference is provided by the DataServiceImplementation class when this entity is attached. </param>
        Private Sub Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            ' Each call replaces the stored host; this is the only place __host is assigned.
            Me.__host = host
        End Sub

        ''' <summary>
        ''' Raises PropertyChanged Event. Invokes All Validators and Calculated Properties Associated with Source Property.
        ''' </summary>
        ''' <param name="propertyName">Name of property that is changing.</param>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            ' Runs the Entity Framework base first and the LightSwitch host second, so base
            ' PropertyChanged subscribers are notified before the host's listeners.
            MyBase.OnPropertyChanged(propertyName)
            ' The null check lets property setters run before attachment without failing, for
            ' example inside CreateSchedule1, where __host is still Nothing.
            If Me.__host IsNot Nothing Then
                Me.__host.RaisePropertyChanged(propertyName)
            End If
        End Sub

#End Region

    End Class ' End Class Schedule1
End Namespace ' End Namespace LightSwitchApplication.Implementation
