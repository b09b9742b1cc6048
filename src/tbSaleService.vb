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
''' Sale service entity of the ApplicationData data source.
''' </summary>
<GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
Public NotInheritable Class tbSaleService
    Inherits EntityObject(Of tbSaleService, tbSaleService.DetailsClass)

    ''' <summary>
    ''' Parameterless constructor for callers that have no entity set at hand.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New()
        ' Chains to the other constructor with Nothing as the entity set. An instance made this
        ' way has no owning set but still goes through the same Initialize step.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Constructor that binds the new instance to an entity set. The details factory
    ''' __tbSaleService_CreateNew calls it, so instances the framework creates always have their
    ''' set.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New(ByVal entitySet As EntitySet(Of tbSaleService))
        MyBase.New(entitySet)
        ' Every property below reads and writes through EntityDetails keyed on Me, so this call
        ' must finish before any of them is used. It comes after MyBase.New so that the base
        ' constructor has already taken the entity set before the details are wired to this
        ' instance.
        EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Typed shortcut to the running application, through the same Application.Current expression
    ''' that CreatedByInfo and ModifiedByInfo use directly.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property Application() As IApplication(Of DataWorkspace)
        Get
            ' Application.Current is shared, so every instance gets the same application object
            ' back here.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Typed shortcut from this entity to the DataWorkspace that owns its data service.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As DataWorkspace
        Get
            ' Walks four details links in order: entity to entity set, entity set to data service,
            ' data service to workspace. DirectCast throws InvalidCastException if the workspace
            ' object is not this DataWorkspace type; it does not return Nothing the way the
            ' TryCast calls in PropertySet do.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

    ''' <summary>
    ''' Integer Id value. It has a public setter here, and IImplementation also declares it
    ''' writable, so changes can flow through to the implementation entity.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' GetValue receives the shared Id entry from PropertySetProperties. That entry's stub
            ' (_Id_Stub) hands over this instance's _Id storage field, so one shared entry serves
            ' every instance.
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Integer)(Me, tbSaleService.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' SetValue uses the same entry. That entry carries _Id_SetImplementationValue, which
            ' writes the value onto ImplementationEntity, and _Id_OnValueChanged, whose body is
            ' empty.
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Integer)(Me, tbSaleService.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Free-form string. The getter can return Nothing or an empty string, because _Name_Validate
    ''' adds no results and nothing here checks the value.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Name() As String
        Get
            ' Same read path as Id, with String as the type argument. That argument must match the
            ' String type of the Name entry.
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Name)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Name, value)
        End Set
    End Property

    ''' <summary>
    ''' Second free-form string, wired like Name through its own entry, Type, and its own delegates.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Type() As String
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Type)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Type, value)
        End Set
    End Property

    ''' <summary>
    ''' Nullable decimal, so it can hold Nothing. Visual Basic lifts arithmetic over it: if Cost is
    ''' Nothing, then Cost * 2 is also Nothing, and comparisons such as Cost &gt; 0 do not give
    ''' True.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Cost() As Nullable(Of Decimal)
        Get
            ' The type argument is Nullable(Of Decimal) rather than Decimal. It has to match the
            ' Cost entry and the IImplementation declaration, or the typed storage lookup no
            ' longer lines up.
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Nullable(Of Decimal))(Me, tbSaleService.DetailsClass.PropertySetProperties.Cost)
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Nullable(Of Decimal))(Me, tbSaleService.DetailsClass.PropertySetProperties.Cost, value)
        End Set
    End Property

    ''' <summary>
    ''' Plain Decimal, unlike Cost. Moving a value from Cost into PVP needs Cost.Value or a
    ''' conversion. Either one throws InvalidOperationException when Cost holds Nothing.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property PVP() As Decimal
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Decimal)(Me, tbSaleService.DetailsClass.PropertySetProperties.PVP)
        End Get
        Set(ByVal value As Decimal)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Decimal)(Me, tbSaleService.DetailsClass.PropertySetProperties.PVP, value)
        End Set
    End Property

    ''' <summary>
    ''' Short holds whole numbers from -32768 to 32767. Converting a larger Integer such as 40000
    ''' with CShort throws OverflowException before the setter is reached.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property ValidationPeriod() As Short
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Short)(Me, tbSaleService.DetailsClass.PropertySetProperties.ValidationPeriod)
        End Get
        Set(ByVal value As Short)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Short)(Me, tbSaleService.DetailsClass.PropertySetProperties.ValidationPeriod, value)
        End Set
    End Property

    ''' <summary>
    ''' Decimal rather than an integer type, so fractional values such as 2.5 are accepted and
    ''' stored as given.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property SessionsNumber() As Decimal
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Decimal)(Me, tbSaleService.DetailsClass.PropertySetProperties.SessionsNumber)
        End Get
        Set(ByVal value As Decimal)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Decimal)(Me, tbSaleService.DetailsClass.PropertySetProperties.SessionsNumber, value)
        End Set
    End Property

    ''' <summary>
    ''' Boolean flag, read and written through the IsActive entry like the other storage properties.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property IsActive() As Boolean
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Boolean)(Me, tbSaleService.DetailsClass.PropertySetProperties.IsActive)
        End Get
        Set(ByVal value As Boolean)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Boolean)(Me, tbSaleService.DetailsClass.PropertySetProperties.IsActive, value)
        End Set
    End Property

    ''' <summary>
    ''' Another free-form string, with the same get and set path as Name and Type.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Obs() As String
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Obs)
        End Get
        Set(ByVal value As String)
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.Obs, value)
        End Set
    End Property

    ''' <summary>
    ''' Read-only to callers because there is no Set block. The CreatedBy entry passes Nothing where
    ''' a SetImplementationValue delegate would go, and IImplementation declares it ReadOnly. All
    ''' three places would have to change together to make it writable.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property CreatedBy() As String
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Not backed by an entry and absent from PropertySet. On every read it resolves the CreatedBy
    ''' string through the current application's person info factory, and nothing caches the result
    ''' between reads.
    ''' </summary>
    Public ReadOnly Property CreatedByInfo() As PersonInfo
        Get
            ' Passes CreatedBy exactly as stored, including Nothing when no value is set.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Nullable DateTimeOffset, so it keeps the UTC offset alongside the time. It is read-only like
    ''' CreatedBy, and its entry also has no setter delegate.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Created() As Nullable(Of DateTimeOffset)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, tbSaleService.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    ''' <summary>
    ''' Read-only string with the same three-way pattern as CreatedBy: no Set block, a Nothing
    ''' setter in its entry, and a ReadOnly interface member.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property ModifiedBy() As String
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of String)(Me, tbSaleService.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Resolves ModifiedBy through the person info factory on each read, exactly as CreatedByInfo
    ''' does for CreatedBy.
    ''' </summary>
    Public ReadOnly Property ModifiedByInfo() As PersonInfo
        Get
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Read-only nullable time, paired with ModifiedBy the way Created pairs with CreatedBy.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Modified() As Nullable(Of DateTimeOffset)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Nullable(Of DateTimeOffset))(Me, tbSaleService.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>
    ''' EditorBrowsable Advanced keeps this property out of the default member lists in other
    ''' assemblies. Unlike the audit fields it has a setter, and its entry registers
    ''' _RowVersion_SetImplementationValue.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Advanced), DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RowVersion() As Byte()
        Get
            ' A Byte() is a reference type. Equals and reference comparison on two arrays with the
            ' same bytes give False, so comparing versions needs an element-by-element check such
            ' as SequenceEqual.
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of Byte())(Me, tbSaleService.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).SetValue(Of Byte())(Me, tbSaleService.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>
    ''' Collection of related tbClientPayment entities. Here GetValue takes the element type,
    ''' tbClientPayment, as its type argument, not the collection type, and is keyed by the
    ''' tbClientPayments collection entry.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClientPayments() As EntityCollection(Of tbClientPayment)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of tbClientPayment)(Me, tbSaleService.DetailsClass.PropertySetProperties.tbClientPayments)
        End Get
    End Property

    ''' <summary>
    ''' Same entry as tbClientPayments, but GetQuery returns an IDataServiceQueryable. Callers can
    ''' compose filters or ordering on it before anything is enumerated, instead of working on the
    ''' collection object.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClientPaymentsQuery() As IDataServiceQueryable(Of tbClientPayment)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetQuery(Of tbClientPayment)(Me, tbSaleService.DetailsClass.PropertySetProperties.tbClientPayments)
        End Get
    End Property

    ''' <summary>
    ''' Despite the singular name, this is a collection of tbClientItem entities. It is reached the
    ''' same way as tbClientPayments, through the tbClient entry.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClient() As EntityCollection(Of tbClientItem)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetValue(Of tbClientItem)(Me, tbSaleService.DetailsClass.PropertySetProperties.tbClient)
        End Get
    End Property

    ''' <summary>
    ''' Queryable form of tbClient, built from the same entry with GetQuery.
    ''' </summary>
    <DebuggerNonUserCode(), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property tbClientQuery() As IDataServiceQueryable(Of tbClientItem)
        Get
            Return EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).GetQuery(Of tbClientItem)(Me, tbSaleService.DetailsClass.PropertySetProperties.tbClient)
        End Get
    End Property

    ''' <summary>
    ''' Details of the tbSaleService entity.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of tbSaleService, tbSaleService.DetailsClass, tbSaleService.DetailsClass.IImplementation, tbSaleService.DetailsClass.PropertySet, EntityCommandSet(Of tbSaleService, tbSaleService.DetailsClass), EntityMethodSet(Of tbSaleService, tbSaleService.DetailsClass))

        ''' <summary>
        ''' One shared entry for the whole type. It ties together three hooks: the factory that
        ''' builds instances for an entity set, the empty Created hook and the AllowSaveWithErrors
        ''' rule.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __tbSaleServiceEntry As EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).Entry = New EntityDetails(Of tbSaleService, tbSaleService.DetailsClass).Entry(AddressOf __tbSaleService_CreateNew, AddressOf __tbSaleService_Created, AddressOf __tbSaleService_AllowSaveWithErrors)

        ''' <summary>
        ''' Per-instance storage for Id. The shared entries never hold values themselves; each stub
        ''' method passes one of these fields from the details object it is given.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Name As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Type As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Cost As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PVP As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ValidationPeriod As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _SessionsNumber As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _IsActive As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Obs As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data

        ''' <summary>
        ''' Storage fields for the four audit values exist just like the writable ones. Only the
        ''' missing setter delegates in their entries keep callers from writing them.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _CreatedBy As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Created As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModifiedBy As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data

        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Modified As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data

        ''' <summary>
        ''' Storage for RowVersion, used through _RowVersion_Stub like every other storage field.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()).Data

        ''' <summary>
        ''' Per-instance data for the tbClientPayments collection.
        ''' _tbClientPayments_GetReferencedEntities passes it back to GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _tbClientPayments As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment).Data

        ''' <summary>
        ''' Per-instance data for the tbClient collection, used the same way by
        ''' _tbClient_GetReferencedEntities.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _tbClient As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem).Data

        ''' <summary>
        ''' Runs once, before DetailsClass is first used.
        ''' </summary>
        Shared Sub New()
            ' Reading a shared field of PropertySetProperties makes the runtime initialize that
            ' class. So all of its shared entries are built when DetailsClass initializes, not
            ' later on first access.
            Dim idEntry As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Entry = tbSaleService.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory behind __tbSaleServiceEntry. It always builds the instance through the
        ''' constructor that takes the entity set, so the result is bound to es and already
        ''' initialized.
        ''' </summary>
        Private Shared Function __tbSaleService_CreateNew(ByVal es As EntitySet(Of tbSaleService)) As tbSaleService
            Return New tbSaleService(es)
        End Function

        ''' <summary>
        ''' Hook run with a newly created entity. Its body is empty, so no starting values are
        ''' assigned here.
        ''' </summary>
        Private Shared Sub __tbSaleService_Created(ByVal e As tbSaleService)
        End Sub

        ''' <summary>
        ''' Answers whether an entity with validation errors may still be saved.
        ''' </summary>
        Private Shared Function __tbSaleService_AllowSaveWithErrors(ByVal e As tbSaleService) As Boolean
            ' Returns False for every instance, whatever its state.
            Return False
        End Function

        ''' <summary>
        ''' Empty constructor. All setup comes from the base EntityDetails type.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base member with the concrete command set type, so callers get a typed
        ''' result without casting. The object is the one MyBase.Commands holds.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As EntityCommandSet(Of tbSaleService, tbSaleService.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same pattern as Commands, for the entity's method set.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As EntityMethodSet(Of tbSaleService, tbSaleService.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base Properties object typed as this entity's PropertySet, so code can write
        ''' Details.Properties.Cost and get a typed property object.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As tbSaleService.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Properties of the tbSaleService entity.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of tbSaleService, tbSaleService.DetailsClass)

            ''' <summary>
            ''' Empty constructor. Lookups in this class go through the base GetItem.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' GetItem finds the property object registered for the Id entry. TryCast then returns
            ''' Nothing, rather than throwing, if that object is not the expected
            ''' EntityStorageProperty type.
            ''' </summary>
            Public ReadOnly Property Id() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Id), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer))
                End Get
            End Property

            Public ReadOnly Property Name() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Name), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Type() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Type), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' The Nullable(Of Decimal) type argument has to match the Cost entry exactly. With
            ''' Decimal instead, TryCast would find a different type and return Nothing.
            ''' </summary>
            Public ReadOnly Property Cost() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal))
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Cost), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)))
                End Get
            End Property

            Public ReadOnly Property PVP() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.PVP), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal))
                End Get
            End Property

            ''' <summary>
            ''' Uses Short, matching the ValidationPeriod entry and the Short storage field.
            ''' </summary>
            Public ReadOnly Property ValidationPeriod() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.ValidationPeriod), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short))
                End Get
            End Property

            Public ReadOnly Property SessionsNumber() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.SessionsNumber), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal))
                End Get
            End Property

            Public ReadOnly Property IsActive() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.IsActive), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean))
                End Get
            End Property

            Public ReadOnly Property Obs() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Obs), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Even read-only values such as CreatedBy come back here as EntityStorageProperty
            ''' objects. Whether they can be written is decided by the entry's Nothing setter, not
            ''' by the type returned.
            ''' </summary>
            Public ReadOnly Property CreatedBy() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.CreatedBy), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Created() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Created), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            Public ReadOnly Property ModifiedBy() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.ModifiedBy), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Modified() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.Modified), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' RowVersion is reachable here like any other storage property, even though
            ''' EditorBrowsable hides the entity-level property.
            ''' </summary>
            Public ReadOnly Property RowVersion() As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.RowVersion), EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Navigation properties come back as EntityCollectionProperty, keyed by their
            ''' collection entry, not as storage properties.
            ''' </summary>
            Public ReadOnly Property tbClientPayments() As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.tbClientPayments), EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment))
                End Get
            End Property

            ''' <summary>
            ''' The tbClient collection property, typed with tbClientItem to match its entry.
            ''' </summary>
            Public ReadOnly Property tbClient() As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem)
                Get
                    Return TryCast(MyBase.GetItem(tbSaleService.DetailsClass.PropertySetProperties.tbClient), EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Property entries of the tbSaleService entity.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never), GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties

            ''' <summary>
            ''' The Entry arguments in order are: the property name as a string, the stub that
            ''' reaches this instance's storage field, then the read-only, validation, get, set and
            ''' value-changed delegates. The string repeats the property name, and the two have to
            ''' stay in step when renaming.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Entry("Id", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)

            ''' <summary>
            ''' Same shape as the Id entry, with String as the value type and the _Name_ delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Name As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry("Name", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data)(AddressOf _Name_Stub), AddressOf _Name_ComputeIsReadOnly, AddressOf _Name_Validate, AddressOf _Name_GetImplementationValue, AddressOf _Name_SetImplementationValue, AddressOf _Name_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Type As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry("Type", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data)(AddressOf _Type_Stub), AddressOf _Type_ComputeIsReadOnly, AddressOf _Type_Validate, AddressOf _Type_GetImplementationValue, AddressOf _Type_SetImplementationValue, AddressOf _Type_OnValueChanged)

            ''' <summary>
            ''' The Cost entry is typed Nullable(Of Decimal) throughout: the entry, the stub's Data
            ''' type and each delegate's signature.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Cost As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)).Entry("Cost", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)).Data)(AddressOf _Cost_Stub), AddressOf _Cost_ComputeIsReadOnly, AddressOf _Cost_Validate, AddressOf _Cost_GetImplementationValue, AddressOf _Cost_SetImplementationValue, AddressOf _Cost_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly PVP As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Entry("PVP", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data)(AddressOf _PVP_Stub), AddressOf _PVP_ComputeIsReadOnly, AddressOf _PVP_Validate, AddressOf _PVP_GetImplementationValue, AddressOf _PVP_SetImplementationValue, AddressOf _PVP_OnValueChanged)

            ''' <summary>
            ''' The Short entry. Its delegates below pass Short values straight through without
            ''' range checks of their own.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ValidationPeriod As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short).Entry("ValidationPeriod", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short).Data)(AddressOf _ValidationPeriod_Stub), AddressOf _ValidationPeriod_ComputeIsReadOnly, AddressOf _ValidationPeriod_Validate, AddressOf _ValidationPeriod_GetImplementationValue, AddressOf _ValidationPeriod_SetImplementationValue, AddressOf _ValidationPeriod_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly SessionsNumber As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Entry("SessionsNumber", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data)(AddressOf _SessionsNumber_Stub), AddressOf _SessionsNumber_ComputeIsReadOnly, AddressOf _SessionsNumber_Validate, AddressOf _SessionsNumber_GetImplementationValue, AddressOf _SessionsNumber_SetImplementationValue, AddressOf _SessionsNumber_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly IsActive As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean).Entry("IsActive", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean).Data)(AddressOf _IsActive_Stub), AddressOf _IsActive_ComputeIsReadOnly, AddressOf _IsActive_Validate, AddressOf _IsActive_GetImplementationValue, AddressOf _IsActive_SetImplementationValue, AddressOf _IsActive_OnValueChanged)

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Obs As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry("Obs", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data)(AddressOf _Obs_Stub), AddressOf _Obs_ComputeIsReadOnly, AddressOf _Obs_Validate, AddressOf _Obs_GetImplementationValue, AddressOf _Obs_SetImplementationValue, AddressOf _Obs_OnValueChanged)

            ''' <summary>
            ''' Nothing takes the SetImplementationValue slot, and no
            ''' _CreatedBy_SetImplementationValue method exists below. This is what keeps CreatedBy
            ''' without a write path to ImplementationEntity.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CreatedBy As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry("CreatedBy", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf _CreatedBy_ComputeIsReadOnly, AddressOf _CreatedBy_Validate, AddressOf _CreatedBy_GetImplementationValue, Nothing, AddressOf _CreatedBy_OnValueChanged)

            ''' <summary>
            ''' Like CreatedBy, Created registers no setter delegate.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Created As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Created", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf _Created_ComputeIsReadOnly, AddressOf _Created_Validate, AddressOf _Created_GetImplementationValue, Nothing, AddressOf _Created_OnValueChanged)

            ''' <summary>
            ''' ModifiedBy follows the same read-only pattern, with Nothing in the setter slot.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModifiedBy As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Entry("ModifiedBy", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf _ModifiedBy_ComputeIsReadOnly, AddressOf _ModifiedBy_Validate, AddressOf _ModifiedBy_GetImplementationValue, Nothing, AddressOf _ModifiedBy_OnValueChanged)

            ''' <summary>
            ''' Modified also has a Nothing setter, which completes the four audit values.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Modified As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Entry("Modified", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf _Modified_ComputeIsReadOnly, AddressOf _Modified_Validate, AddressOf _Modified_GetImplementationValue, Nothing, AddressOf _Modified_OnValueChanged)

            ''' <summary>
            ''' RowVersion is the only byte-array entry, and unlike the audit entries it registers a
            ''' setter.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()).Entry = New EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)

            ''' <summary>
            ''' Collection entries take only four arguments: the name, the stub, a function that
            ''' lists the referenced entities and a function that returns the implementation's
            ''' collection. They have no read-only, validation or change delegates.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbClientPayments As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment).Entry = New EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment).Entry("tbClientPayments", New DetailsStub(Of tbSaleService.DetailsClass, EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment).Data)(AddressOf _tbClientPayments_Stub), AddressOf _tbClientPayments_GetReferencedEntities, AddressOf _tbClientPayments_GetEntityCollection)

            ''' <summary>
            ''' Same shape for tbClient, with tbClientItem as the element type.
            ''' </summary>
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbClient As EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem).Entry = New EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem).Entry("tbClient", New DetailsStub(Of tbSaleService.DetailsClass, EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem).Data)(AddressOf _tbClient_Stub), AddressOf _tbClient_GetReferencedEntities, AddressOf _tbClient_GetEntityCollection)

            ''' <summary>
            ''' Empty constructor. Everything else in this class is shared.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Calls the callback with the details object, that object's own _Id field and the
            ''' caller's state value sf. This is how the shared entry reaches per-instance data.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Integer).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Always False, so this delegate never marks Id read-only for any instance.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so Id contributes no validation results of its own.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads Id from the implementation entity behind the details object, through the
            ''' IImplementation contract.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes the value straight onto the implementation entity, with no conversion or
            ''' checking on the way.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty handler. Nothing reacts to Id changes here.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Name. It passes d._Name, and naming the wrong field would silently route
            ''' Name to another property's storage.
            ''' </summary>
            Private Shared Sub _Name_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Name, sf)
            End Sub

            Private Shared Function _Name_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so empty or Nothing names pass at this level.
            ''' </summary>
            Private Shared Sub _Name_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Name_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As String
                ' Returns whatever string the implementation entity holds, including Nothing.
                Return d.ImplementationEntity.Name
            End Function

            Private Shared Sub _Name_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Name = v
            End Sub

            Private Shared Sub _Name_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Type, returning d._Type.
            ''' </summary>
            Private Shared Sub _Type_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Type, sf)
            End Sub

            Private Shared Function _Type_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _Type_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Type_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As String
                ' Reads Type from the implementation entity, which has to satisfy
                ' IImplementation.Type.
                Return d.ImplementationEntity.Type
            End Function

            Private Shared Sub _Type_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Type = v
            End Sub

            Private Shared Sub _Type_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Cost, returning the nullable decimal storage field.
            ''' </summary>
            Private Shared Sub _Cost_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of Decimal)).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Cost, sf)
            End Sub

            Private Shared Function _Cost_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _Cost_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Cost_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Nullable(Of Decimal)
                ' Returns the implementation's Cost as is. A missing value stays Nothing instead
                ' of becoming 0.
                Return d.ImplementationEntity.Cost
            End Function

            Private Shared Sub _Cost_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Nullable(Of Decimal))
                ' Writes Nothing through unchanged when Cost is cleared.
                d.ImplementationEntity.Cost = v
            End Sub

            Private Shared Sub _Cost_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for PVP.
            ''' </summary>
            Private Shared Sub _PVP_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._PVP, sf)
            End Sub

            Private Shared Function _PVP_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _PVP_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _PVP_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Decimal
                ' Returns a plain Decimal. The implementation entity cannot report a missing PVP
                ' through this signature.
                Return d.ImplementationEntity.PVP
            End Function

            Private Shared Sub _PVP_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.PVP = v
            End Sub

            Private Shared Sub _PVP_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for ValidationPeriod.
            ''' </summary>
            Private Shared Sub _ValidationPeriod_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Short).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._ValidationPeriod, sf)
            End Sub

            Private Shared Function _ValidationPeriod_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _ValidationPeriod_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _ValidationPeriod_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Short
                ' Returns the Short value from the implementation entity.
                Return d.ImplementationEntity.ValidationPeriod
            End Function

            Private Shared Sub _ValidationPeriod_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Short)
                ' Writes the Short through. Range violations surface earlier, when callers convert
                ' a wider value to Short.
                d.ImplementationEntity.ValidationPeriod = v
            End Sub

            Private Shared Sub _ValidationPeriod_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for SessionsNumber.
            ''' </summary>
            Private Shared Sub _SessionsNumber_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Decimal).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._SessionsNumber, sf)
            End Sub

            Private Shared Function _SessionsNumber_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _SessionsNumber_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _SessionsNumber_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Decimal
                ' Returns the Decimal as stored, including any fractional part.
                Return d.ImplementationEntity.SessionsNumber
            End Function

            Private Shared Sub _SessionsNumber_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Decimal)
                d.ImplementationEntity.SessionsNumber = v
            End Sub

            Private Shared Sub _SessionsNumber_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for IsActive.
            ''' </summary>
            Private Shared Sub _IsActive_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Boolean).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._IsActive, sf)
            End Sub

            Private Shared Function _IsActive_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _IsActive_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _IsActive_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Boolean
                ' Reads the Boolean flag from the implementation entity.
                Return d.ImplementationEntity.IsActive
            End Function

            Private Shared Sub _IsActive_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Boolean)
                d.ImplementationEntity.IsActive = v
            End Sub

            Private Shared Sub _IsActive_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Obs.
            ''' </summary>
            Private Shared Sub _Obs_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Obs, sf)
            End Sub

            Private Shared Function _Obs_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _Obs_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Obs_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As String
                ' Returns the Obs string as stored on the implementation entity.
                Return d.ImplementationEntity.Obs
            End Function

            Private Shared Sub _Obs_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As String)
                d.ImplementationEntity.Obs = v
            End Sub

            Private Shared Sub _Obs_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for CreatedBy. The read-only audit values still expose their storage field to
            ''' the framework.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._CreatedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False even for this value without a setter. Callers cannot write it because
            ''' the setter is missing, not because of this delegate.
            ''' </summary>
            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _CreatedBy_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As String
                ' The only data path for CreatedBy: a read from the ReadOnly interface member.
                Return d.ImplementationEntity.CreatedBy
            End Function

            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Created.
            ''' </summary>
            Private Shared Sub _Created_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Created, sf)
            End Sub

            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _Created_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Created_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Nullable(Of DateTimeOffset)
                ' Returns the nullable time from the implementation entity, which stays Nothing
                ' when no time is recorded.
                Return d.ImplementationEntity.Created
            End Function

            Private Shared Sub _Created_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for ModifiedBy.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, String).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._ModifiedBy, sf)
            End Sub

            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As String
                ' Read-only path for ModifiedBy, mirroring _CreatedBy_GetImplementationValue.
                Return d.ImplementationEntity.ModifiedBy
            End Function

            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for Modified.
            ''' </summary>
            Private Shared Sub _Modified_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Nullable(Of DateTimeOffset)).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._Modified, sf)
            End Sub

            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _Modified_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Modified_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Nullable(Of DateTimeOffset)
                ' Returns the nullable modification time from the implementation entity.
                Return d.ImplementationEntity.Modified
            End Function

            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityStorageProperty(Of tbSaleService, tbSaleService.DetailsClass, Byte()).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._RowVersion, sf)
            End Sub

            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbSaleService) As Boolean
                Return False
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As tbSaleService, ByVal r As EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As tbSaleService.DetailsClass) As Byte()
                ' Returns the array reference the implementation entity exposes.
                Return d.ImplementationEntity.RowVersion
            End Function

            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As tbSaleService.DetailsClass, ByVal v As Byte())
                ' Hands the array reference to the implementation entity as given.
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbSaleService)
            End Sub

            ''' <summary>
            ''' Stub for the tbClientPayments collection. It passes the collection data field, not a
            ''' storage field.
            ''' </summary>
            Private Shared Sub _tbClientPayments_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientPayment).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._tbClientPayments, sf)
            End Sub

            Private Shared Function _tbClientPayments_GetReferencedEntities(ByVal d As tbSaleService.DetailsClass) As IEnumerable(Of tbClientPayment)
                ' Combines the shared tbClientPayments entry of this class with the instance's
                ' _tbClientPayments data. The extra type argument, tbClientPayment.DetailsClass,
                ' gives the element entity's own details type.
                Return d.GetReferencedEntities(Of tbClientPayment, tbClientPayment.DetailsClass)(tbClientPayments, d._tbClientPayments)
            End Function

            Private Shared Function _tbClientPayments_GetEntityCollection(ByVal d As tbSaleService.DetailsClass) As IEnumerable
                ' Returns the implementation's collection as an untyped IEnumerable. Its elements
                ' are expected to be tbClientPayment entities, matching the entry's type argument.
                Return d.ImplementationEntity.tbClientPayments
            End Function

            ''' <summary>
            ''' Stub for the tbClient collection.
            ''' </summary>
            Private Shared Sub _tbClient_Stub(ByVal c As DetailsCallback(Of tbSaleService.DetailsClass, EntityCollectionProperty(Of tbSaleService, tbSaleService.DetailsClass, tbClientItem).Data), ByVal d As tbSaleService.DetailsClass, ByVal sf As Object)
                c(d, d._tbClient, sf)
            End Sub

            Private Shared Function _tbClient_GetReferencedEntities(ByVal d As tbSaleService.DetailsClass) As IEnumerable(Of tbClientItem)
                ' Same pattern as tbClientPayments, with tbClientItem and its DetailsClass as the
                ' type arguments.
                Return d.GetReferencedEntities(Of tbClientItem, tbClientItem.DetailsClass)(tbClient, d._tbClient)
            End Function

            Private Shared Function _tbClient_GetEntityCollection(ByVal d As tbSaleService.DetailsClass) As IEnumerable
                ' Untyped collection from the implementation entity. Its elements are expected to
                ' be tbClientItem entities.
                Return d.ImplementationEntity.tbClient
            End Function

        End Class

        ''' <summary>
        ''' Contract of the implementation entity behind tbSaleService.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Each member matches a property above in name and type. The Get and Set delegates in
            ''' PropertySetProperties call these members directly on ImplementationEntity.
            ''' </summary>
            Property Id() As Integer

            Property Name() As String

            Property Type() As String

            ''' <summary>
            ''' Nullable here too, so the implementation can hold a missing Cost. This matches the
            ''' entity property and the Cost entry.
            ''' </summary>
            Property Cost() As Nullable(Of Decimal)

            Property PVP() As Decimal

            ''' <summary>
            ''' Short, matching ValidationPeriod in the entity and its entry.
            ''' </summary>
            Property ValidationPeriod() As Short

            Property SessionsNumber() As Decimal

            Property IsActive() As Boolean

            Property Obs() As String

            ''' <summary>
            ''' ReadOnly, matching the Nothing setter in the CreatedBy entry. The same applies to
            ''' Created, ModifiedBy and Modified below.
            ''' </summary>
            ReadOnly Property CreatedBy() As String

            ReadOnly Property Created() As Nullable(Of DateTimeOffset)

            ReadOnly Property ModifiedBy() As String

            ReadOnly Property Modified() As Nullable(Of DateTimeOffset)

            ''' <summary>
            ''' Writable, unlike the audit members, because _RowVersion_SetImplementationValue
            ''' assigns it.
            ''' </summary>
            Property RowVersion() As Byte()

            ''' <summary>
            ''' Untyped IEnumerable. _tbClientPayments_GetEntityCollection returns it as is.
            ''' </summary>
            ReadOnly Property tbClientPayments() As IEnumerable

            ''' <summary>
            ''' Untyped collection behind tbClient, returned by _tbClient_GetEntityCollection.
            ''' </summary>
            ReadOnly Property tbClient() As IEnumerable

        End Interface
    End Class

End Class
