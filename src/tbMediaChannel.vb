' Defines the tbMediaChannel entity, which holds an integer Id, a MediaChannel string, audit
' fields recording who created and last modified the record and when, a RowVersion byte array, and
' a tbClient collection of tbClientItem entities. None of its data properties stores a value
' itself. Each one calls EntityDetails with a shared Entry descriptor from PropertySetProperties,
' and that descriptor's delegates reach the per-instance Data field in DetailsClass or the
' IImplementation object behind it. Because every accessor depends on those shared entries,
' DetailsClass's shared constructor reads one of them, which makes PropertySetProperties
' initialize first. The four audit properties are read-only at each layer shown: they have no
' public setter, their entry gets Nothing for a setter delegate, and IImplementation declares them
' ReadOnly.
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
''' tbMediaChannel class.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
Public NotInheritable Class tbMediaChannel
    Inherits EntityObject(Of tbMediaChannel, tbMediaChannel.DetailsClass)

    ''' <summary>
    ''' Initializes a new instance of the <see cref="tbMediaChannel"/> class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New()
        ' The entity is created with no entity set passed in.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Initializes a new instance of the <see cref="tbMediaChannel"/> class.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New(ByVal entitySet As EntitySet(Of tbMediaChannel))
        ' The base receives the entity set as given, which is Nothing when the parameterless
        ' constructor chains here.
        MyBase.New(entitySet)
        ' Both constructors reach this line, so every instance is attached to its DetailsClass
        ' before any property accessor below, all of which go through EntityDetails, can be
        ' called.
        EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Exposes the running application typed against this project's DataWorkspace, for use inside
    ''' the entity only.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            ' Read on every access and never stored, so it always reflects Application.Current at
            ' the moment of the call.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Finds the workspace that owns this entity by walking from its details to its entity set,
    ''' then that set's data service, then the service's workspace.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' DirectCast passes Nothing through unchanged but throws InvalidCastException if the
            ' workspace object is not this project's DataWorkspace type.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets the Id.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' The entity has no field for Id; EntityDetails uses the shared Id entry, whose
            ' _Id_Stub delegate hands over this instance's _Id data slot.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of Integer)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' Unlike the audit fields, Id's entry carries a SetImplementationValue delegate and
            ' _Id_ComputeIsReadOnly returns False, so code can assign the key.
            EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).SetValue(Of Integer)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the MediaChannel.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property MediaChannel() As String
        Get
            ' The value may be Nothing, since the MediaChannel validator adds no results and this
            ' class sets no required or length rule.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of String)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.MediaChannel)
        End Get
        Set(ByVal value As String)
            ' Assignments go through the same MediaChannel entry, which runs
            ' _MediaChannel_SetImplementationValue and then the empty _MediaChannel_OnValueChanged
            ' hook.
            EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).SetValue(Of String)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.MediaChannel, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets the CreatedBy.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property CreatedBy() As String
        Get
            ' Only a getter exists, matching the CreatedBy entry, which passes Nothing where the
            ' other writable entries pass a SetImplementationValue delegate.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of String)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the person information for CreatedBy.
    ''' </summary>
    Public ReadOnly Property CreatedByInfo() As PersonInfo
        Get
            ' Nothing is cached. Each read fetches the factory and resolves CreatedBy again,
            ' so a caller reading this in a loop repeats the lookup every time.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the Created.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Created() As Nullable(Of DateTimeOffset)
        Get
            ' Being Nullable, the result can lack a value, so callers should test HasValue before
            ' reading Value.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, tbMediaChannel.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    ''' <summary>
    ''' Gets the ModifiedBy.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property ModifiedBy() As String
        Get
            ' Read-only like CreatedBy, and holds the raw string that ModifiedByInfo resolves into
            ' a PersonInfo.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of String)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the person information for ModifiedBy.
    ''' </summary>
    Public ReadOnly Property ModifiedByInfo() As PersonInfo
        Get
            ' Performs the same factory lookup as CreatedByInfo, but on ModifiedBy, and repeats it
            ' on every read.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the Modified.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Modified() As Nullable(Of DateTimeOffset)
        Get
            ' Nullable like Created, so an entity with no recorded modification time returns an
            ' empty value rather than a default date.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, tbMediaChannel.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets the RowVersion.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Advanced), DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RowVersion() As Byte()
        Get
            ' Returns the byte array from storage as is; EditorBrowsable Advanced only hides the
            ' property from ordinary member lists and does not limit access.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of Byte())(Me, tbMediaChannel.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' Unlike the audit fields, RowVersion has a setter at the entity level and in its
            ' entry, so code can replace it.
            EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).SetValue(Of Byte())(Me, tbMediaChannel.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets the tbClient collection.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClient() As EntityCollection(Of tbClientItem)
        Get
            ' The tbClient entry is a collection entry, so GetValue returns the EntityCollection
            ' of related tbClientItem entities, not a single item.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetValue(Of tbClientItem)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.tbClient)
        End Get
    End Property

    ''' <summary>
    ''' Gets the query for the tbClient collection.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClientQuery() As IDataServiceQueryable(Of tbClientItem)
        Get
            ' Uses the same tbClient entry as the collection property, but returns an
            ' IDataServiceQueryable over the relationship so callers can compose query operators
            ' on it.
            Return EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).GetQuery(Of tbClientItem)(Me, tbMediaChannel.DetailsClass.PropertySetProperties.tbClient)
        End Get
    End Property

    ''' <summary>
    ''' Represents the details for the tbMediaChannel type.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbMediaChannel.DetailsClass.IImplementation, tbMediaChannel.DetailsClass.PropertySet, EntityCommandSet(Of tbMediaChannel, tbMediaChannel.DetailsClass), EntityMethodSet(Of tbMediaChannel, tbMediaChannel.DetailsClass))

        ''' <summary>
        ''' Built once per type while DetailsClass is statically initialized. It binds the shared
        ''' factory, the post-creation hook and the save-with-errors rule.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __tbMediaChannelEntry As EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).Entry = New EntityDetails(Of tbMediaChannel, tbMediaChannel.DetailsClass).Entry(AddressOf __tbMediaChannel_CreateNew, AddressOf __tbMediaChannel_Created, AddressOf __tbMediaChannel_AllowSaveWithErrors)

        ''' <summary>
        ''' One Data slot per property follows; they are private, and the shared entries reach them
        ''' only through the matching _Stub methods in PropertySetProperties.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _MediaChannel As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _CreatedBy As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Created As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModifiedBy As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Modified As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data

        ''' <summary>
        ''' Storage for the RowVersion byte array, reached by _RowVersion_Stub like the scalar slots
        ''' above it.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()).Data

        ''' <summary>
        ''' Collection storage uses EntityCollectionProperty Data instead of EntityStorageProperty
        ''' Data, and _tbClient_GetReferencedEntities reads it.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _tbClient As EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem).Data

        ''' <summary>
        ''' Runs before any shared member of DetailsClass is used.
        ''' </summary>
        Shared Sub New()
            ' Reading one shared entry runs all of PropertySetProperties' field initializers, so
            ' every entry exists by the time DetailsClass finishes its own static setup; the local
            ' variable is otherwise unused.
            Dim idEntry As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Entry = tbMediaChannel.DetailsClass.PropertySetProperties.Id
        End Sub

        ' Entry Point
        Private Shared Function __tbMediaChannel_CreateNew(ByVal es As EntitySet(Of tbMediaChannel)) As tbMediaChannel
            ' Routes creation through the set-taking constructor, so an entity made by the
            ' framework is also passed to Initialize.
            Return New tbMediaChannel(es)
        End Function

        ''' <summary>
        ''' Takes no action, so a newly created tbMediaChannel has only what its constructor and the
        ''' framework give it.
        ''' </summary>
        Private Shared Sub __tbMediaChannel_Created(ByVal e As tbMediaChannel)
        End Sub

        ''' <summary>
        ''' Tells the framework whether this entity may be saved despite validation errors.
        ''' </summary>
        Private Shared Function __tbMediaChannel_AllowSaveWithErrors(ByVal e As tbMediaChannel) As Boolean
            ' Returns False for every entity, whatever its state.
            Return False
        End Function

        ''' <summary>
        ''' Takes no arguments and sets nothing here.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Commands Property Accessor
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of tbMediaChannel, tbMediaChannel.DetailsClass)
            Get
                ' Shadows the base member only to give it this entity's concrete command-set type;
                ' it returns the same object.
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Methods Property Accessor
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of tbMediaChannel, tbMediaChannel.DetailsClass)
            Get
                ' Same pattern as Commands, for the method set.
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' PropertySet Property Accessor
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As tbMediaChannel.DetailsClass.PropertySet
            Get
                ' Gives typed access to the PropertySet below, whose members return the
                ' per-property objects for this instance.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Represents the properties for this type.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of tbMediaChannel, tbMediaChannel.DetailsClass)

            ''' <summary>
            ''' Takes no arguments and sets nothing here.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Gets the PropertySetProperty for the Id property.
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing if the stored item is not the
                    ' expected Integer storage property; the other accessors below follow the same
                    ' rule for their types.
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the MediaChannel property.
            ''' </summary>
            Public ReadOnly Property MediaChannel() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.MediaChannel), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the CreatedBy property.
            ''' </summary>
            Public ReadOnly Property CreatedBy() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.CreatedBy), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the Created property.
            ''' </summary>
            Public ReadOnly Property Created() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.Created), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the ModifiedBy property.
            ''' </summary>
            Public ReadOnly Property ModifiedBy() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.ModifiedBy), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the Modified property.
            ''' </summary>
            Public ReadOnly Property Modified() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.Modified), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the RowVersion property.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Gets the PropertySetProperty for the tbClient property.
            ''' </summary>
            Public ReadOnly Property tbClient() As EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem)
                Get
                    ' This one casts to EntityCollectionProperty, because the tbClient entry is a
                    ' collection entry rather than a storage entry.
                    Return TryCast(MyBase.GetItem(tbMediaChannel.DetailsClass.PropertySetProperties.tbClient), EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Represents the properties for this type.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Gets the PropertySetProperty for the Id property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Entry("Id", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the MediaChannel property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly MediaChannel As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry("MediaChannel", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data)(AddressOf _MediaChannel_Stub), AddressOf _MediaChannel_ComputeIsReadOnly, AddressOf _MediaChannel_Validate, AddressOf _MediaChannel_GetImplementationValue, AddressOf _MediaChannel_SetImplementationValue, AddressOf _MediaChannel_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the CreatedBy property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CreatedBy As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry("CreatedBy", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf _CreatedBy_ComputeIsReadOnly, AddressOf _CreatedBy_Validate, AddressOf _CreatedBy_GetImplementationValue, Nothing, AddressOf _CreatedBy_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the Created property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Created As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Created", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf _Created_ComputeIsReadOnly, AddressOf _Created_Validate, AddressOf _Created_GetImplementationValue, Nothing, AddressOf _Created_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the ModifiedBy property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModifiedBy As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Entry("ModifiedBy", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf _ModifiedBy_ComputeIsReadOnly, AddressOf _ModifiedBy_Validate, AddressOf _ModifiedBy_GetImplementationValue, Nothing, AddressOf _ModifiedBy_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the Modified property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Modified As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Modified", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf _Modified_ComputeIsReadOnly, AddressOf _Modified_Validate, AddressOf _Modified_GetImplementationValue, Nothing, AddressOf _Modified_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the RowVersion property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Gets the PropertySetProperty for the tbClient property.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbClient As EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem).Entry = New EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem).Entry("tbClient", New DetailsStub(Of tbMediaChannel.DetailsClass, EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem).Data)(AddressOf _tbClient_Stub), AddressOf _tbClient_GetReferencedEntities, AddressOf _tbClient_GetEntityCollection)

            ''' <summary>
            ''' Takes no arguments and sets nothing here.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Each shared entry holds a delegate to a stub like this. The framework supplies the
            ''' callback c, the instance's details d and state sf, and the stub hands c that
            ''' instance's private field.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Integer).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                ' Passing d._Id lets shared, type-level code work on one particular instance's
                ' slot, even though the field is private to DetailsClass.
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so Id is never reported as read-only by this
            ''' function.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to the results builder r, so Id has no property-level validation rules
            ''' in this class.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads from ImplementationEntity, the IImplementation object behind the details,
            ''' rather than from the _Id slot.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes straight to the implementation object; the entry's OnValueChanged delegate is
            ''' a separate step.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As tbMediaChannel.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Takes no action when Id changes.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Gives the MediaChannel entry access to this instance's _MediaChannel slot, in the
            ''' same way as _Id_Stub.
            ''' </summary>
            Private Shared Sub _MediaChannel_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._MediaChannel, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _MediaChannel_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so any string, including Nothing, passes at this level.
            ''' </summary>
            Private Shared Sub _MediaChannel_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the implementation's MediaChannel property, declared read-write in
            ''' IImplementation.
            ''' </summary>
            Private Shared Function _MediaChannel_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As String
                Return d.ImplementationEntity.MediaChannel
            End Function

            ''' <summary>
            ''' Counterpart of the getter above; the MediaChannel entry passes it as its
            ''' SetImplementationValue delegate.
            ''' </summary>
            Private Shared Sub _MediaChannel_SetImplementationValue(ByVal d As tbMediaChannel.DetailsClass, ByVal v As String)
                d.ImplementationEntity.MediaChannel = v
            End Sub

            ''' <summary>
            ''' Takes no action after MediaChannel changes.
            ''' </summary>
            Private Shared Sub _MediaChannel_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Stub for the CreatedBy slot; the entry still needs it even though the property
            ''' cannot be written.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._CreatedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity; the property has no public setter, and its entry
            ''' passes Nothing in the SetImplementationValue position.
            ''' </summary>
            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _CreatedBy_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' The only path for CreatedBy's value, since IImplementation.CreatedBy is ReadOnly and
            ''' no set counterpart exists.
            ''' </summary>
            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As String
                Return d.ImplementationEntity.CreatedBy
            End Function

            ''' <summary>
            ''' Takes no action.
            ''' </summary>
            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Stub for the Created timestamp slot.
            ''' </summary>
            Private Shared Sub _Created_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._Created, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity; like CreatedBy, Created has no setter at any layer
            ''' shown.
            ''' </summary>
            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Created_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Passes the implementation's Nullable value through, with or without a value.
            ''' </summary>
            Private Shared Function _Created_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Created
            End Function

            ''' <summary>
            ''' Takes no action.
            ''' </summary>
            Private Shared Sub _Created_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Stub for the ModifiedBy slot.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, String).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._ModifiedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity; as with the other audit fields, the entry has no
            ''' setter delegate.
            ''' </summary>
            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Read-only source of ModifiedBy, which ModifiedByInfo resolves on each access.
            ''' </summary>
            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As String
                Return d.ImplementationEntity.ModifiedBy
            End Function

            ''' <summary>
            ''' Takes no action.
            ''' </summary>
            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Stub for the Modified timestamp slot.
            ''' </summary>
            Private Shared Sub _Modified_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._Modified, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no validation results.
            ''' </summary>
            Private Shared Sub _Modified_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Passes the implementation's Nullable value through unchanged.
            ''' </summary>
            Private Shared Function _Modified_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Modified
            End Function

            ''' <summary>
            ''' Takes no action.
            ''' </summary>
            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Stub for the RowVersion slot.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityStorageProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, Byte()).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' Returns False for every entity, so RowVersion is writable at each layer shown.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbMediaChannel) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no validation results, so any array, including Nothing, passes at this level.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As tbMediaChannel, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the implementation's array reference as is.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As tbMediaChannel.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            ''' <summary>
            ''' Stores the given array on the implementation object.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As tbMediaChannel.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' Takes no action after RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbMediaChannel)
            End Sub

            ''' <summary>
            ''' Hands the collection slot _tbClient to the callback, as the scalar stubs do with
            ''' their slots.
            ''' </summary>
            Private Shared Sub _tbClient_Stub(ByVal c As DetailsCallback(Of tbMediaChannel.DetailsClass, EntityCollectionProperty(Of tbMediaChannel, tbMediaChannel.DetailsClass, tbClientItem).Data), ByVal d As tbMediaChannel.DetailsClass, ByVal sf As Object)
                c(d, d._tbClient, sf)
            End Sub

            ''' <summary>
            ''' Produces the related tbClientItem entities for this instance.
            ''' </summary>
            Private Shared Function _tbClient_GetReferencedEntities(ByVal d As tbMediaChannel.DetailsClass) As IEnumerable(Of tbClientItem)
                ' Passes the shared tbClient entry together with this instance's _tbClient data,
                ' so the base class knows which relationship and which instance to resolve, typed
                ' to tbClientItem and its DetailsClass.
                Return d.GetReferencedEntities(Of tbClientItem, tbClientItem.DetailsClass)(tbClient, d._tbClient)
            End Function

            ''' <summary>
            ''' Returns the implementation's raw collection as a non-generic IEnumerable, matching
            ''' the IImplementation declaration; the typed EntityCollection comes from EntityDetails
            ''' instead.
            ''' </summary>
            Private Shared Function _tbClient_GetEntityCollection(ByVal d As tbMediaChannel.DetailsClass) As IEnumerable
                Return d.ImplementationEntity.tbClient
            End Function

        End Class

        ''' <summary>
        ''' Public interface to the internal Implementation class.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Read-write, matching the Id entry, which has both get and set implementation
            ''' delegates.
            ''' </summary>
            Property Id() As Integer

            Property MediaChannel() As String

            ''' <summary>
            ''' ReadOnly here and on the entity, which is why the CreatedBy entry has no setter
            ''' delegate; Created, ModifiedBy and Modified below follow the same pattern.
            ''' </summary>
            ReadOnly Property CreatedBy() As String

            ReadOnly Property Created() As Nullable(Of DateTimeOffset)

            ReadOnly Property ModifiedBy() As String

            ReadOnly Property Modified() As Nullable(Of DateTimeOffset)

            ''' <summary>
            ''' Read-write, matching the RowVersion entry and entity setter.
            ''' </summary>
            Property RowVersion() As Byte()

            ''' <summary>
            ''' Non-generic and read-only; _tbClient_GetEntityCollection returns it without
            ''' conversion.
            ''' </summary>
            ReadOnly Property tbClient() As IEnumerable

        End Interface
    End Class

End Class
