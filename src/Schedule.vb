Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Framework.Server
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base

''' <summary>
''' Schedule entity of the ApplicationData data source.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
Public NotInheritable Class Schedule
    Inherits EntityObject(Of Schedule, Schedule.DetailsClass)

    ''' <summary>
    ''' Parameterless constructor. It chains to the entity-set constructor with Nothing, so both
    ''' ways of creating a Schedule go through the same base construction and the same
    ''' EntityDetails.Initialize call.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New()
        ' Passing Nothing means no entity set is supplied at construction. Members that reach
        ' through Details.EntitySet, such as the private DataWorkspace property, depend on what
        ' that chain yields for such an instance.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Constructor that __Schedule_CreateNew in DetailsClass uses with the set asking for a new
    ''' row. MyBase.New has to be the first statement in a VB constructor, so the base entity is
    ''' always built before Initialize runs.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New(ByVal entitySet As EntitySet(Of Schedule))
        MyBase.New(entitySet)
        ' Sets up the details side for this instance once the base object exists. Every property
        ' accessor below passes Me into EntityDetails and relies on this setup.
        EntityDetails(Of Schedule, Schedule.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Returns the running application object. It uses the fully qualified Global path because,
    ''' inside this class, a bare Application would resolve to this property itself.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            ' This is the same expression that CreatedByInfo and ModifiedByInfo use directly.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Walks from this entity to its entity set, then to that set's data service and the service's
    ''' workspace. It then narrows the result to this application's DataWorkspace type.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' DirectCast throws InvalidCastException if the workspace object is of another type. A
            ' Nothing at any link of the Details chain raises NullReferenceException before the
            ' cast is reached.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Key of the entity. The value is not held in a field of Schedule. Get and set hand Me and the
    ''' shared Id entry from PropertySetProperties to EntityDetails. That entry was built with the
    ''' stub, read-only check, validator, implementation getter and setter, and change hook declared
    ''' for Id.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The entry object selects which property is read. Pairing this getter with another
            ' property's entry would read that property's storage instead.
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Integer)(Me, Schedule.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' Writes go through the same Id entry as reads. _Id_ComputeIsReadOnly returns False
            ' and _Id_Validate adds nothing, so no rule in this class rejects a key value.
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Integer)(Me, Schedule.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Free-text title of the schedule item, typed String. _subject_Validate is empty, so Nothing,
    ''' an empty string or a very long string all pass every check in this class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property subject() As String
        Get
            ' Same delegation pattern as Id, keyed by the subject entry.
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.subject)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.subject, value)
        End Set
    End Property

    ''' <summary>
    ''' Start of the item as a non-nullable Date. Unlike allDay, it has no Nothing state through
    ''' this property.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property startTime() As Date
        Get
            ' Reads through the startTime entry. No conversion or time-zone handling happens here;
            ' the Date comes back exactly as storage provides it.
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Date)(Me, Schedule.DetailsClass.PropertySetProperties.startTime)
        End Get
        Set(ByVal value As Date)
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Date)(Me, Schedule.DetailsClass.PropertySetProperties.startTime, value)
        End Set
    End Property

    ''' <summary>
    ''' End of the item as a non-nullable Date. Neither this class nor _endTime_Validate relates it
    ''' to startTime. For example, a start of 10:00 with an end of 09:00 on the same day passes
    ''' every check defined here.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property endTime() As Date
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Date)(Me, Schedule.DetailsClass.PropertySetProperties.endTime)
        End Get
        Set(ByVal value As Date)
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Date)(Me, Schedule.DetailsClass.PropertySetProperties.endTime, value)
        End Set
    End Property

    ''' <summary>
    ''' Tri-state flag: True, False or Nothing. In VB, If s.allDay Then treats Nothing as False, so
    ''' code that must tell an unset flag from False has to test HasValue first.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property allDay() As Nullable(Of Boolean)
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Nullable(Of Boolean))(Me, Schedule.DetailsClass.PropertySetProperties.allDay)
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ' Setting Nothing is allowed by the type and by the empty _allDay_Validate.
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Nullable(Of Boolean))(Me, Schedule.DetailsClass.PropertySetProperties.allDay, value)
        End Set
    End Property

    ''' <summary>
    ''' Tri-state flag like allDay. Nothing in this class ties its value to recurrenceRule.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property recurrence() As Nullable(Of Boolean)
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Nullable(Of Boolean))(Me, Schedule.DetailsClass.PropertySetProperties.recurrence)
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Nullable(Of Boolean))(Me, Schedule.DetailsClass.PropertySetProperties.recurrence, value)
        End Set
    End Property

    ''' <summary>
    ''' Free-text rule string. This class never parses it. Because no validator links the two,
    ''' recurrence False with a non-empty rule, or recurrence True with Nothing here, are both
    ''' accepted.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property recurrenceRule() As String
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.recurrenceRule)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.recurrenceRule, value)
        End Set
    End Property

    ''' <summary>
    ''' Audit value with only a getter on the entity. Its entry passes Nothing as the implementation
    ''' setter, and IImplementation declares it ReadOnly, so code in this class has no path that
    ''' assigns it.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property CreatedBy() As String
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Computed on each read rather than stored. It passes the current CreatedBy string to the
    ''' application's person-info factory, so two reads make two ResolvePerson calls and nothing is
    ''' cached in this class.
    ''' </summary>
    Public ReadOnly Property CreatedByInfo() As PersonInfo
        Get
            ' The result depends wholly on what ResolvePerson returns for the stored string,
            ' including when CreatedBy is Nothing.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Creation timestamp as a nullable DateTimeOffset, which keeps the UTC offset alongside the
    ''' time. It is read-only on the entity for the same reasons as CreatedBy.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Created() As Nullable(Of DateTimeOffset)
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, Schedule.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    ''' <summary>
    ''' Audit value with the same shape as CreatedBy: a getter only, and Nothing in its entry's
    ''' setter slot.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property ModifiedBy() As String
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of String)(Me, Schedule.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Resolves ModifiedBy through the person-info factory on every read, the same way
    ''' CreatedByInfo does.
    ''' </summary>
    Public ReadOnly Property ModifiedByInfo() As PersonInfo
        Get
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Last-change timestamp, nullable and read-only on the entity. It pairs with ModifiedBy as
    ''' Created pairs with CreatedBy.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Modified() As Nullable(Of DateTimeOffset)
        Get
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, Schedule.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>
    ''' Byte array with both get and set. Unlike the four audit properties, its entry and
    ''' IImplementation both provide a setter. EditorBrowsable Advanced keeps it out of ordinary
    ''' IntelliSense lists.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Advanced), DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RowVersion() As Byte()
        Get
            ' Returns the array that storage holds through the RowVersion entry. A Nothing result
            ' is possible, since Byte() is a reference type.
            Return EntityDetails(Of Schedule, Schedule.DetailsClass).GetValue(Of Byte())(Me, Schedule.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            EntityDetails(Of Schedule, Schedule.DetailsClass).SetValue(Of Byte())(Me, Schedule.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Details of the Schedule entity.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of Schedule, Schedule.DetailsClass, Schedule.DetailsClass.IImplementation, Schedule.DetailsClass.PropertySet, EntityCommandSet(Of Schedule, Schedule.DetailsClass), EntityMethodSet(Of Schedule, Schedule.DetailsClass))

        ''' <summary>
        ''' Shared record for the entity type. It bundles the factory that builds a new Schedule for
        ''' a set, the hook run after creation, and the save-with-errors policy. Being Shared
        ''' ReadOnly, it is built once when DetailsClass is first initialized and then never
        ''' replaced.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __ScheduleEntry As EntityDetails(Of Schedule, Schedule.DetailsClass).Entry = New EntityDetails(Of Schedule, Schedule.DetailsClass).Entry(AddressOf __Schedule_CreateNew, AddressOf __Schedule_Created, AddressOf __Schedule_AllowSaveWithErrors)

        ''' <summary>
        ''' Per-instance storage slot for Id. The only code here that touches it is _Id_Stub, which
        ''' hands it to a callback together with its owning details object.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Data

        ''' <summary>
        ''' Storage slot for subject, reached only through _subject_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _subject As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data

        ''' <summary>
        ''' Storage slot for startTime, reached only through _startTime_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _startTime As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data

        ''' <summary>
        ''' Storage slot for endTime, reached only through _endTime_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _endTime As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data

        ''' <summary>
        ''' Storage slot for allDay, typed Nullable(Of Boolean) to match the entity property and its
        ''' entry.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _allDay As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _recurrence As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data

        ''' <summary>
        ''' Storage slot for recurrenceRule, reached only through _recurrenceRule_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _recurrenceRule As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data

        ''' <summary>
        ''' The four audit properties get slots just like the writable ones. Being read-only on the
        ''' entity removes their setters, not their storage.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _CreatedBy As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Created As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModifiedBy As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Modified As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data

        ''' <summary>
        ''' Storage slot for RowVersion, reached only through _RowVersion_Stub.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()).Data

        ''' <summary>
        ''' VB runs the shared field initializer for __ScheduleEntry before this body.
        ''' </summary>
        Shared Sub New()
            ' Reading a shared field of PropertySetProperties makes the runtime initialize that
            ' class first. As a result, all twelve property entries exist by the time this shared
            ' constructor finishes.
            Dim idEntry As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Entry = Schedule.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory stored in __ScheduleEntry. It uses the set-taking constructor, so an entity made
        ''' this way is bound to the given set and has gone through Initialize.
        ''' </summary>
        Private Shared Function __Schedule_CreateNew(ByVal es As EntitySet(Of Schedule)) As Schedule
            Return New Schedule(es)
        End Function

        ''' <summary>
        ''' Post-creation hook with an empty body. Nothing is assigned to a new Schedule here, so
        ''' any starting values it has come from outside this method.
        ''' </summary>
        Private Shared Sub __Schedule_Created(ByVal e As Schedule)
        End Sub

        ''' <summary>
        ''' Answers False for every entity, whatever its state. The argument is never inspected.
        ''' </summary>
        Private Shared Function __Schedule_AllowSaveWithErrors(ByVal e As Schedule) As Boolean
            Return False
        End Function

        ''' <summary>
        ''' Instance constructor with no body of its own; only the base class's construction runs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base member only to give it the concrete command-set type. It returns
        ''' MyBase.Commands unchanged, so the base and this property always yield the same object.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of Schedule, Schedule.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same re-typing as Commands, for the method set.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of Schedule, Schedule.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Re-types the base Properties as PropertySet, so callers can write Properties.startTime
        ''' without a cast. The object is the base one, returned as is.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Schedule.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Properties of the Schedule entity.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of Schedule, Schedule.DetailsClass)

            ''' <summary>
            ''' No setup of its own. Each typed property below looks its item up in the base
            ''' collection on every call.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Fetches the item registered under the Id entry. TryCast returns Nothing instead of
            ''' throwing if that item is missing or has another type.
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to the subject property object, using the same lookup and TryCast rule.
            ''' </summary>
            Public ReadOnly Property subject() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.subject), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to startTime, with the Date type argument matching its entry.
            ''' </summary>
            Public ReadOnly Property startTime() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.startTime), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to endTime, built the same way as startTime.
            ''' </summary>
            Public ReadOnly Property endTime() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.endTime), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to allDay, using the nullable Boolean type argument.
            ''' </summary>
            Public ReadOnly Property allDay() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.allDay), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)))
                End Get
            End Property

            Public ReadOnly Property recurrence() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean))
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.recurrence), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to recurrenceRule, with the String type argument.
            ''' </summary>
            Public ReadOnly Property recurrenceRule() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.recurrenceRule), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' A property object exists for CreatedBy even though the entity exposes no setter for
            ''' it. Read-only status on the entity does not remove it from this set.
            ''' </summary>
            Public ReadOnly Property CreatedBy() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.CreatedBy), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Created() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.Created), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            Public ReadOnly Property ModifiedBy() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.ModifiedBy), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Modified() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.Modified), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Typed access to RowVersion, with the Byte() type argument.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Schedule.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Property entries of the Schedule entity.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Arguments in order are the property name, a stub that reaches the instance slot, the
            ''' read-only check, the validator, the implementation getter, the implementation setter
            ''' and the change hook. The entity's Id property and PropertySet.Id both use this one
            ''' shared object as their key.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Entry("Id", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Entry for subject, wired to the _subject_ callbacks in the same order as Id.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly subject As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry("subject", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data)(AddressOf _subject_Stub), AddressOf _subject_ComputeIsReadOnly, AddressOf _subject_Validate, AddressOf _subject_GetImplementationValue, AddressOf _subject_SetImplementationValue, AddressOf _subject_OnValueChanged)

            ''' <summary>
            ''' Entry for startTime, with every callback slot filled.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly startTime As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Entry("startTime", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data)(AddressOf _startTime_Stub), AddressOf _startTime_ComputeIsReadOnly, AddressOf _startTime_Validate, AddressOf _startTime_GetImplementationValue, AddressOf _startTime_SetImplementationValue, AddressOf _startTime_OnValueChanged)

            ''' <summary>
            ''' Entry for endTime. Its callbacks mirror those of startTime, so no cross-field rule
            ''' appears here either.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly endTime As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Entry("endTime", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data)(AddressOf _endTime_Stub), AddressOf _endTime_ComputeIsReadOnly, AddressOf _endTime_Validate, AddressOf _endTime_GetImplementationValue, AddressOf _endTime_SetImplementationValue, AddressOf _endTime_OnValueChanged)

            ''' <summary>
            ''' Entry for allDay, typed Nullable(Of Boolean) throughout so that Nothing flows
            ''' unchanged to the implementation.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly allDay As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Entry("allDay", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data)(AddressOf _allDay_Stub), AddressOf _allDay_ComputeIsReadOnly, AddressOf _allDay_Validate, AddressOf _allDay_GetImplementationValue, AddressOf _allDay_SetImplementationValue, AddressOf _allDay_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly recurrence As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Entry("recurrence", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data)(AddressOf _recurrence_Stub), AddressOf _recurrence_ComputeIsReadOnly, AddressOf _recurrence_Validate, AddressOf _recurrence_GetImplementationValue, AddressOf _recurrence_SetImplementationValue, AddressOf _recurrence_OnValueChanged)

            ''' <summary>
            ''' Entry for recurrenceRule, with every callback slot filled.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly recurrenceRule As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry("recurrenceRule", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data)(AddressOf _recurrenceRule_Stub), AddressOf _recurrenceRule_ComputeIsReadOnly, AddressOf _recurrenceRule_Validate, AddressOf _recurrenceRule_GetImplementationValue, AddressOf _recurrenceRule_SetImplementationValue, AddressOf _recurrenceRule_OnValueChanged)

            ''' <summary>
            ''' The implementation-setter slot is Nothing here. That holds for exactly four entries:
            ''' CreatedBy, Created, ModifiedBy and Modified. The other eight, the seven data
            ''' properties and RowVersion, all pass a setter.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CreatedBy As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry("CreatedBy", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf _CreatedBy_ComputeIsReadOnly, AddressOf _CreatedBy_Validate, AddressOf _CreatedBy_GetImplementationValue, Nothing, AddressOf _CreatedBy_OnValueChanged)

            ''' <summary>
            ''' Entry for Created. As with CreatedBy, the setter slot is Nothing, matching the
            ''' ReadOnly Created in IImplementation.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Created As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Created", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf _Created_ComputeIsReadOnly, AddressOf _Created_Validate, AddressOf _Created_GetImplementationValue, Nothing, AddressOf _Created_OnValueChanged)

            ''' <summary>
            ''' Entry for ModifiedBy, with Nothing in the setter slot.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModifiedBy As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Entry("ModifiedBy", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf _ModifiedBy_ComputeIsReadOnly, AddressOf _ModifiedBy_Validate, AddressOf _ModifiedBy_GetImplementationValue, Nothing, AddressOf _ModifiedBy_OnValueChanged)

            ''' <summary>
            ''' Entry for Modified, with Nothing in the setter slot.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Modified As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Modified", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf _Modified_ComputeIsReadOnly, AddressOf _Modified_Validate, AddressOf _Modified_GetImplementationValue, Nothing, AddressOf _Modified_OnValueChanged)

            ''' <summary>
            ''' Entry for RowVersion. Unlike the audit entries, it passes
            ''' _RowVersion_SetImplementationValue as its setter.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Empty constructor; every member of this class is Shared.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Lets the shared entry reach one instance's storage without knowing the field. It
            ''' calls c with the details object d, that object's _Id slot, and sf, which is passed
            ''' through untouched.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Integer).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this check never marks Id read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so no Id value produces a validation result here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads from the implementation object through IImplementation rather than through
            ''' EntityDetails. The entity-side Id property is the layer above this one.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes v straight to the implementation object's Id, with no checks of its own.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Change hook with an empty body; no other property reacts when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._subject to the callback, following the same pattern as _Id_Stub.
            ''' </summary>
            Private Shared Sub _subject_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._subject, sf)
            End Sub

            Private Shared Function _subject_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r. For example, a subject of "" or Nothing leaves the results
            ''' builder empty.
            ''' </summary>
            Private Shared Sub _subject_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads subject from the implementation object.
            ''' </summary>
            Private Shared Function _subject_GetImplementationValue(ByVal d As Schedule.DetailsClass) As String
                Return d.ImplementationEntity.subject
            End Function

            ''' <summary>
            ''' Writes subject to the implementation object as given.
            ''' </summary>
            Private Shared Sub _subject_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As String)
                d.ImplementationEntity.subject = v
            End Sub

            Private Shared Sub _subject_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._startTime to the callback.
            ''' </summary>
            Private Shared Sub _startTime_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._startTime, sf)
            End Sub

            Private Shared Function _startTime_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so any Date, including its minimum value, passes here.
            ''' </summary>
            Private Shared Sub _startTime_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _startTime_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Date
                Return d.ImplementationEntity.startTime
            End Function

            ''' <summary>
            ''' Writes startTime through to the implementation object.
            ''' </summary>
            Private Shared Sub _startTime_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Date)
                d.ImplementationEntity.startTime = v
            End Sub

            ''' <summary>
            ''' Empty hook. Changing startTime does not adjust endTime or any other value.
            ''' </summary>
            Private Shared Sub _startTime_OnValueChanged(ByVal e As Schedule)
            End Sub

            Private Shared Sub _endTime_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Date).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._endTime, sf)
            End Sub

            Private Shared Function _endTime_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r. As a result, an endTime earlier than startTime produces no result
            ''' from this validator.
            ''' </summary>
            Private Shared Sub _endTime_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _endTime_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Date
                Return d.ImplementationEntity.endTime
            End Function

            ''' <summary>
            ''' Writes endTime through to the implementation object.
            ''' </summary>
            Private Shared Sub _endTime_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Date)
                d.ImplementationEntity.endTime = v
            End Sub

            Private Shared Sub _endTime_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._allDay to the callback.
            ''' </summary>
            Private Shared Sub _allDay_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._allDay, sf)
            End Sub

            Private Shared Function _allDay_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so True, False and Nothing are all accepted.
            ''' </summary>
            Private Shared Sub _allDay_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _allDay_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Nullable(Of Boolean)
                Return d.ImplementationEntity.allDay
            End Function

            Private Shared Sub _allDay_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Nullable(Of Boolean))
                ' Writes the nullable value as given, so Nothing reaches the implementation
                ' unchanged.
                d.ImplementationEntity.allDay = v
            End Sub

            ''' <summary>
            ''' Empty hook. Setting allDay does not touch startTime or endTime.
            ''' </summary>
            Private Shared Sub _allDay_OnValueChanged(ByVal e As Schedule)
            End Sub

            Private Shared Sub _recurrence_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of Boolean)).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._recurrence, sf)
            End Sub

            Private Shared Function _recurrence_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r for any of the three states.
            ''' </summary>
            Private Shared Sub _recurrence_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _recurrence_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Nullable(Of Boolean)
                Return d.ImplementationEntity.recurrence
            End Function

            ''' <summary>
            ''' Writes recurrence through to the implementation object.
            ''' </summary>
            Private Shared Sub _recurrence_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Nullable(Of Boolean))
                d.ImplementationEntity.recurrence = v
            End Sub

            ''' <summary>
            ''' Empty hook. Changing recurrence does not clear or fill recurrenceRule.
            ''' </summary>
            Private Shared Sub _recurrence_OnValueChanged(ByVal e As Schedule)
            End Sub

            Private Shared Sub _recurrenceRule_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._recurrenceRule, sf)
            End Sub

            Private Shared Function _recurrenceRule_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r. The rule text is never checked for format or length here.
            ''' </summary>
            Private Shared Sub _recurrenceRule_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _recurrenceRule_GetImplementationValue(ByVal d As Schedule.DetailsClass) As String
                Return d.ImplementationEntity.recurrenceRule
            End Function

            ''' <summary>
            ''' Writes the rule string through to the implementation object.
            ''' </summary>
            Private Shared Sub _recurrenceRule_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As String)
                d.ImplementationEntity.recurrenceRule = v
            End Sub

            Private Shared Sub _recurrenceRule_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._CreatedBy to the callback, in the same way as the writable properties.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._CreatedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False even though CreatedBy has no setter. Its read-only status on the
            ''' entity comes from the missing setter, not from this check.
            ''' </summary>
            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r.
            ''' </summary>
            Private Shared Sub _CreatedBy_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Only a getter exists for CreatedBy. No SetImplementationValue is declared, because
            ''' IImplementation makes the property ReadOnly, so its entry receives Nothing in that
            ''' slot.
            ''' </summary>
            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As Schedule.DetailsClass) As String
                Return d.ImplementationEntity.CreatedBy
            End Function

            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._Created to the callback.
            ''' </summary>
            Private Shared Sub _Created_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._Created, sf)
            End Sub

            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            Private Shared Sub _Created_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Created from the implementation object. No matching setter exists.
            ''' </summary>
            Private Shared Function _Created_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Created
            End Function

            Private Shared Sub _Created_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._ModifiedBy to the callback.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, String).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._ModifiedBy, sf)
            End Sub

            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            Private Shared Sub _ModifiedBy_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads ModifiedBy from the implementation object. No matching setter exists.
            ''' </summary>
            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As Schedule.DetailsClass) As String
                Return d.ImplementationEntity.ModifiedBy
            End Function

            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._Modified to the callback.
            ''' </summary>
            Private Shared Sub _Modified_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._Modified, sf)
            End Sub

            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            Private Shared Sub _Modified_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Modified from the implementation object. No matching setter exists.
            ''' </summary>
            Private Shared Function _Modified_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Modified
            End Function

            Private Shared Sub _Modified_OnValueChanged(ByVal e As Schedule)
            End Sub

            ''' <summary>
            ''' Passes d._RowVersion to the callback.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of Schedule.DetailsClass, EntityStorageProperty(Of Schedule, Schedule.DetailsClass, Byte()).Data), ByVal d As Schedule.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so this check never marks RowVersion read-only.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As Schedule) As Boolean
                Return False
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As Schedule, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the implementation object's array reference.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As Schedule.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Assigns the given array reference to the implementation object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As Schedule.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Empty hook with nothing tied to RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As Schedule)
            End Sub

        End Class

        ''' <summary>
        ''' Contract of the implementation entity behind Schedule.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read-write on the implementation object, which is what _Id_GetImplementationValue
            ''' and _Id_SetImplementationValue use.
            ''' </summary>
            Property Id() As Integer

            Property subject() As String

            Property startTime() As Date

            Property endTime() As Date

            ''' <summary>
            ''' Nullable here as well, so the tri-state value is kept all the way down.
            ''' </summary>
            Property allDay() As Nullable(Of Boolean)

            Property recurrence() As Nullable(Of Boolean)

            Property recurrenceRule() As String

            ''' <summary>
            ''' Declared ReadOnly. This is why no _CreatedBy_SetImplementationValue can exist and
            ''' its entry passes Nothing.
            ''' </summary>
            ReadOnly Property CreatedBy() As String

            ''' <summary>
            ''' ReadOnly, matching the Created entry's empty setter slot.
            ''' </summary>
            ReadOnly Property Created() As Nullable(Of DateTimeOffset)

            ''' <summary>
            ''' ReadOnly, matching the ModifiedBy entry's empty setter slot.
            ''' </summary>
            ReadOnly Property ModifiedBy() As String

            ''' <summary>
            ''' ReadOnly, matching the Modified entry's empty setter slot.
            ''' </summary>
            ReadOnly Property Modified() As Nullable(Of DateTimeOffset)

            ''' <summary>
            ''' Read-write, unlike the four audit members, which matches the setter passed in the
            ''' RowVersion entry.
            ''' </summary>
            Property RowVersion() As Byte()

        End Interface
    End Class

End Class
