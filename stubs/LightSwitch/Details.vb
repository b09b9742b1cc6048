' Stand-in for the LightSwitch server runtime (Microsoft.LightSwitch.*): the details framework behind every
' entity. A property's value goes through its Entry's delegates to the implementation entity; navigation maps
' implementation entities to their outer entities through the IEntityImplementationHost each one is given.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Internal

Namespace Microsoft.LightSwitch.Details.Framework.Base
    Public Delegate Sub DetailsCallback(Of TDetails, TData)(details As TDetails, data As TData, state As Object)
    Public Delegate Sub DetailsStub(Of TDetails, TData)(callback As DetailsCallback(Of TDetails, TData), details As TDetails, state As Object)

    ''' <summary>What every property entry of an entity or data service shares.</summary>
    Public MustInherit Class PropertyEntry
        Friend ReadOnly Name As String

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        ''' <summary>The typed descriptor that a PropertySet hands out for this entry.</summary>
        Friend MustOverride Function CreateItem(owner As Object) As Object

        Friend Overridable Sub RunValidate(entity As Object, results As EntityValidationResultsBuilder)
        End Sub
    End Class

    ''' <summary>The entries each entity type registers: its type entry and its property entries.</summary>
    Friend NotInheritable Class EntityTypes
        Friend Shared ReadOnly TypeEntries As New Dictionary(Of Type, IEntityTypeEntry)
        Friend Shared ReadOnly PropertyEntries As New Dictionary(Of Type, List(Of PropertyEntry))

        Friend Shared Sub AddProperty(entityType As Type, entry As PropertyEntry)
            SyncLock PropertyEntries
                If Not PropertyEntries.ContainsKey(entityType) Then PropertyEntries(entityType) = New List(Of PropertyEntry)
                PropertyEntries(entityType).Add(entry)
            End SyncLock
        End Sub

        ''' <summary>The type entry of an outer entity type; runs its DetailsClass's shared constructor first.</summary>
        Friend Shared Function TypeEntry(entityType As Type) As IEntityTypeEntry
            RuntimeHelpers.RunClassConstructor(entityType.BaseType.GetGenericArguments()(1).TypeHandle)
            SyncLock TypeEntries
                Return TypeEntries(entityType)
            End SyncLock
        End Function

        ''' <summary>The errors the entity's validation hooks report, unless its type allows saving with errors.</summary>
        Friend Shared Function Validate(entity As Object) As List(Of String)
            Dim results As New EntityValidationResultsBuilder
            Dim entries As List(Of PropertyEntry) = Nothing
            SyncLock PropertyEntries
                PropertyEntries.TryGetValue(entity.GetType(), entries)
            End SyncLock
            For Each entry In If(entries, New List(Of PropertyEntry))
                entry.RunValidate(entity, results)
            Next
            If results.Errors.Count > 0 AndAlso TypeEntry(entity.GetType()).AllowSaveWithErrors(entity) Then results.Errors.Clear()
            Return results.Errors
        End Function
    End Class

    Friend Interface IEntityTypeEntry
        Function CreateNew(entitySet As Object) As Object
        Sub Created(entity As Object)
        Function AllowSaveWithErrors(entity As Object) As Boolean
    End Interface

    Public Class BusinessDetails(Of TEntity, TDetails)
        ''' <summary>Keeps the date part only.</summary>
        Public Shared Function TruncateDate(value As Date) As Date
            Return value.Date
        End Function

        ''' <summary>Keeps the value, with an Unspecified kind.</summary>
        Public Shared Function ClearDateTimeKind(value As Date) As Date
            Return Date.SpecifyKind(value, DateTimeKind.Unspecified)
        End Function
    End Class

    Public Class EntityDetails(Of TEntity, TDetails)
        Inherits BusinessDetails(Of TEntity, TDetails)

        Friend Entity As TEntity

        Friend ReadOnly Property Implementation As IEntityImplementation
            Get
                Return DirectCast(CObj(Entity), IEntityObject).Implementation
            End Get
        End Property

        ''' <summary>Gives a new outer entity its details.</summary>
        Public Shared Sub Initialize(entity As TEntity)
            Dim details = Activator.CreateInstance(Of TDetails)()
            DirectCast(CObj(details), EntityDetails(Of TEntity, TDetails)).Entity = entity
            DirectCast(CObj(entity), IEntityObject).DetailsObject = details
        End Sub

        Private Shared Function DetailsOf(entity As TEntity) As TDetails
            Return DirectCast(DirectCast(CObj(entity), IEntityObject).DetailsObject, TDetails)
        End Function

        Private Shared Sub CheckWritable(entity As TEntity, name As String, isReadOnly As Func(Of TEntity, Boolean), canSet As Boolean)
            If Not canSet OrElse isReadOnly(entity) Then Throw New InvalidOperationException(GetType(TEntity).Name & "." & name & " is read-only.")
        End Sub

        Public Shared Function GetValue(Of TValue)(entity As TEntity, entry As EntityStorageProperty(Of TEntity, TDetails, TValue).Entry) As TValue
            Return entry.GetImplementationValue(DetailsOf(entity))
        End Function

        Public Shared Sub SetValue(Of TValue)(entity As TEntity, entry As EntityStorageProperty(Of TEntity, TDetails, TValue).Entry, value As TValue)
            CheckWritable(entity, entry.Name, entry.ComputeIsReadOnly, entry.SetImplementationValue IsNot Nothing)
            entry.SetImplementationValue(DetailsOf(entity), value)
            entry.OnValueChanged(entity)
        End Sub

        Public Shared Function GetValue(Of TRelated)(entity As TEntity, entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry) As TRelated
            Return entry.GetImplementationValue(DetailsOf(entity))
        End Function

        Public Shared Sub SetValue(Of TRelated)(entity As TEntity, entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, value As TRelated)
            CheckWritable(entity, entry.Name, entry.ComputeIsReadOnly, True)
            entry.SetImplementationValue(DetailsOf(entity), value)
            entry.OnValueChanged(entity)
        End Sub

        Public Shared Function GetValue(Of TRelated)(entity As TEntity, entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry) As EntityCollection(Of TRelated)
            Dim details = DetailsOf(entity)
            Return New EntityCollection(Of TRelated)(Function() entry.GetReferencedEntities(details))
        End Function

        Public Shared Function GetQuery(Of TRelated)(entity As TEntity, entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry) As IDataServiceQueryable(Of TRelated)
            Return GetValue(Of TRelated)(entity, entry)
        End Function

        ''' <summary>The entity set the entity belongs to.</summary>
        Public ReadOnly Property EntitySet As EntitySet(Of TEntity)
            Get
                Return DirectCast(DirectCast(CObj(Entity), IEntityObject).EntitySetObject, EntitySet(Of TEntity))
            End Get
        End Property

        ''' <summary>The outer entity of an implementation entity, made in its set when it has none yet.</summary>
        Friend Function OuterOf(implementation As IEntityImplementation, outerType As Type) As Object
            If implementation Is Nothing Then Return Nothing
            Dim host = TryCast(implementation.Host, EntityHost)
            If host IsNot Nothing Then Return host.Entity
            Return EntitySet.DataService.EntitySetFor(outerType).Wrap(implementation)
        End Function

        Public Class Entry
            Implements IEntityTypeEntry
            Private ReadOnly _createNew As Func(Of EntitySet(Of TEntity), TEntity)
            Private ReadOnly _created As Action(Of TEntity)
            Private ReadOnly _allowSaveWithErrors As Func(Of TEntity, Boolean)

            Public Sub New(createNew As Func(Of EntitySet(Of TEntity), TEntity), created As Action(Of TEntity), allowSaveWithErrors As Func(Of TEntity, Boolean))
                _createNew = createNew
                _created = created
                _allowSaveWithErrors = allowSaveWithErrors
                SyncLock EntityTypes.TypeEntries
                    EntityTypes.TypeEntries(GetType(TEntity)) = Me
                End SyncLock
            End Sub

            Private Function CreateNew(entitySet As Object) As Object Implements IEntityTypeEntry.CreateNew
                Return _createNew(DirectCast(entitySet, EntitySet(Of TEntity)))
            End Function

            Private Sub Created(entity As Object) Implements IEntityTypeEntry.Created
                _created(DirectCast(entity, TEntity))
            End Sub

            Private Function AllowSaveWithErrors(entity As Object) As Boolean Implements IEntityTypeEntry.AllowSaveWithErrors
                Return _allowSaveWithErrors(DirectCast(entity, TEntity))
            End Function
        End Class
    End Class

    Public Class EntityDetails(Of TEntity, TDetails, TImplementation, TPropertySet, TCommandSet, TMethodSet)
        Inherits EntityDetails(Of TEntity, TDetails)

        Private _properties As TPropertySet
        Private _commands As TCommandSet
        Private _methods As TMethodSet

        Public ReadOnly Property ImplementationEntity As TImplementation
            Get
                Return DirectCast(Implementation, TImplementation)
            End Get
        End Property

        Public ReadOnly Property Properties As TPropertySet
            Get
                If _properties Is Nothing Then
                    _properties = Activator.CreateInstance(Of TPropertySet)()
                    DirectCast(CObj(_properties), EntityPropertySet(Of TEntity, TDetails)).Owner = Me
                End If
                Return _properties
            End Get
        End Property

        Public ReadOnly Property Commands As TCommandSet
            Get
                If _commands Is Nothing Then _commands = Activator.CreateInstance(Of TCommandSet)()
                Return _commands
            End Get
        End Property

        Public ReadOnly Property Methods As TMethodSet
            Get
                If _methods Is Nothing Then _methods = Activator.CreateInstance(Of TMethodSet)()
                Return _methods
            End Get
        End Property

        Public Function GetImplementationValue(Of TRelated, TRelatedDetails)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, data As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Data) As TRelated
            Return DirectCast(OuterOf(entry.GetCoreImplementationValue(DirectCast(CObj(Me), TDetails)), GetType(TRelated)), TRelated)
        End Function

        Public Sub SetImplementationValue(Of TRelated, TRelatedDetails)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, data As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Data, setter As Action(Of TImplementation, IEntityImplementation), value As TRelated)
            Dim related = TryCast(value, IEntityObject)
            setter(ImplementationEntity, If(related Is Nothing, Nothing, related.Implementation))
        End Sub

        ''' <summary>Nothing to refresh: navigation is read from the implementation entity on every access.</summary>
        Public Sub RefreshNavigationProperty(Of TRelated)(entry As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Entry, data As EntityReferenceProperty(Of TEntity, TDetails, TRelated).Data)
        End Sub

        Public Function GetReferencedEntities(Of TRelated, TRelatedDetails)(entry As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Entry, data As EntityCollectionProperty(Of TEntity, TDetails, TRelated).Data) As IEnumerable(Of TRelated)
            Dim result As New List(Of TRelated)
            For Each implementation As IEntityImplementation In entry.GetEntityCollection(DirectCast(CObj(Me), TDetails))
                result.Add(DirectCast(OuterOf(implementation, GetType(TRelated)), TRelated))
            Next
            Return result
        End Function
    End Class

    Public Class EntityPropertySet(Of TEntity, TDetails)
        Friend Owner As Object

        Protected Function GetItem(entry As PropertyEntry) As Object
            Return entry.CreateItem(Owner)
        End Function
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Details.Framework
    Public Class EntityCommandSet(Of TEntity, TDetails)
    End Class

    Public Class EntityMethodSet(Of TEntity, TDetails)
    End Class

    ''' <summary>A stored (scalar) property of an entity.</summary>
    Public NotInheritable Class EntityStorageProperty(Of TEntity, TDetails, TValue)
        Public NotInheritable Class Data
        End Class

        Public NotInheritable Class Entry
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.PropertyEntry
            Friend ReadOnly ComputeIsReadOnly As Func(Of TEntity, Boolean)
            Friend ReadOnly Validate As Action(Of TEntity, EntityValidationResultsBuilder)
            Friend ReadOnly GetImplementationValue As Func(Of TDetails, TValue)
            Friend ReadOnly SetImplementationValue As Action(Of TDetails, TValue)
            Friend ReadOnly OnValueChanged As Action(Of TEntity)

            Public Sub New(name As String, stub As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of TDetails, Data), computeIsReadOnly As Func(Of TEntity, Boolean), validate As Action(Of TEntity, EntityValidationResultsBuilder), getImplementationValue As Func(Of TDetails, TValue), setImplementationValue As Action(Of TDetails, TValue), onValueChanged As Action(Of TEntity))
                MyBase.New(name)
                Me.ComputeIsReadOnly = computeIsReadOnly
                Me.Validate = validate
                Me.GetImplementationValue = getImplementationValue
                Me.SetImplementationValue = setImplementationValue
                Me.OnValueChanged = onValueChanged
                Global.Microsoft.LightSwitch.Details.Framework.Base.EntityTypes.AddProperty(GetType(TEntity), Me)
            End Sub

            ''' <summary>
            ''' The descriptor made here has no members and ignores owner. A LightSwitch
            ''' storage-property descriptor reached through Details.Properties exposes the
            ''' property's Value, OriginalValue, IsChanged, IsReadOnly and ValidationResults.
            ''' </summary>
            Friend Overrides Function CreateItem(owner As Object) As Object
                Return New EntityStorageProperty(Of TEntity, TDetails, TValue)
            End Function

            Friend Overrides Sub RunValidate(entity As Object, results As EntityValidationResultsBuilder)
                Validate(DirectCast(entity, TEntity), results)
            End Sub
        End Class
    End Class

    ''' <summary>A reference to one related entity.</summary>
    Public NotInheritable Class EntityReferenceProperty(Of TEntity, TDetails, TRelated)
        Public NotInheritable Class Data
        End Class

        Public NotInheritable Class Entry
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.PropertyEntry
            Friend ReadOnly ComputeIsReadOnly As Func(Of TEntity, Boolean)
            Friend ReadOnly Validate As Action(Of TEntity, EntityValidationResultsBuilder)
            Friend ReadOnly GetCoreImplementationValue As Func(Of TDetails, IEntityImplementation)
            Friend ReadOnly GetImplementationValue As Func(Of TDetails, TRelated)
            Friend ReadOnly SetImplementationValue As Action(Of TDetails, TRelated)
            Friend ReadOnly OnValueChanged As Action(Of TEntity)

            Public Sub New(name As String, stub As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of TDetails, Data), computeIsReadOnly As Func(Of TEntity, Boolean), validate As Action(Of TEntity, EntityValidationResultsBuilder), getCoreImplementationValue As Func(Of TDetails, IEntityImplementation), getImplementationValue As Func(Of TDetails, TRelated), setImplementationValue As Action(Of TDetails, TRelated), refresh As Action(Of TDetails), onValueChanged As Action(Of TEntity))
                MyBase.New(name)
                Me.ComputeIsReadOnly = computeIsReadOnly
                Me.Validate = validate
                Me.GetCoreImplementationValue = getCoreImplementationValue
                Me.GetImplementationValue = getImplementationValue
                Me.SetImplementationValue = setImplementationValue
                Me.OnValueChanged = onValueChanged
                Global.Microsoft.LightSwitch.Details.Framework.Base.EntityTypes.AddProperty(GetType(TEntity), Me)
            End Sub

            Friend Overrides Function CreateItem(owner As Object) As Object
                Return New EntityReferenceProperty(Of TEntity, TDetails, TRelated)
            End Function

            Friend Overrides Sub RunValidate(entity As Object, results As EntityValidationResultsBuilder)
                Validate(DirectCast(entity, TEntity), results)
            End Sub
        End Class
    End Class

    ''' <summary>The collection of entities related to one entity.</summary>
    Public NotInheritable Class EntityCollectionProperty(Of TEntity, TDetails, TRelated)
        Public NotInheritable Class Data
        End Class

        Public NotInheritable Class Entry
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.PropertyEntry
            Friend ReadOnly GetReferencedEntities As Func(Of TDetails, IEnumerable(Of TRelated))
            Friend ReadOnly GetEntityCollection As Func(Of TDetails, IEnumerable)

            Public Sub New(name As String, stub As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of TDetails, Data), getReferencedEntities As Func(Of TDetails, IEnumerable(Of TRelated)), getEntityCollection As Func(Of TDetails, IEnumerable))
                MyBase.New(name)
                Me.GetReferencedEntities = getReferencedEntities
                Me.GetEntityCollection = getEntityCollection
            End Sub

            Friend Overrides Function CreateItem(owner As Object) As Object
                Return New EntityCollectionProperty(Of TEntity, TDetails, TRelated)
            End Function
        End Class
    End Class
End Namespace

Namespace Microsoft.LightSwitch.Framework.Base
    ''' <summary>What the runtime reaches on every outer entity.</summary>
    Friend Interface IEntityObject
        Property DetailsObject As Object
        Property Implementation As IEntityImplementation
        ReadOnly Property EntitySetObject As Object
        Sub OnPropertyChanged(propertyName As String)
    End Interface

    ''' <summary>Hands an implementation entity's change notifications to its outer entity.</summary>
    Friend NotInheritable Class EntityHost
        Implements IEntityImplementationHost
        Friend ReadOnly Entity As IEntityObject

        Friend Sub New(entity As IEntityObject)
            Me.Entity = entity
        End Sub

        Private Sub RaisePropertyChanged(propertyName As String) Implements IEntityImplementationHost.RaisePropertyChanged
            Entity.OnPropertyChanged(propertyName)
        End Sub
    End Class

    Public Class ObjectWithDetails(Of TObject, TDetails)
        Friend DetailsValue As TDetails

        Public ReadOnly Property Details As TDetails
            Get
                Return DetailsValue
            End Get
        End Property
    End Class

    Public MustInherit Class EntityObject(Of TEntity, TDetails)
        Inherits ObjectWithDetails(Of TEntity, TDetails)
        Implements IEntityObject, INotifyPropertyChanged

        Private ReadOnly _entitySet As EntitySet(Of TEntity)
        Private _implementation As IEntityImplementation

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub New(entitySet As EntitySet(Of TEntity))
            _entitySet = entitySet
        End Sub

        ''' <summary>Marks the entity deleted; the data service's SaveChanges removes it.</summary>
        Public Sub Delete()
            _entitySet.DataService.Implementation.Delete(_implementation)
        End Sub

        Private Property DetailsObject As Object Implements IEntityObject.DetailsObject
            Get
                Return DetailsValue
            End Get
            Set(value As Object)
                DetailsValue = DirectCast(value, TDetails)
            End Set
        End Property

        Private Property Implementation As IEntityImplementation Implements IEntityObject.Implementation
            Get
                Return _implementation
            End Get
            Set(value As IEntityImplementation)
                _implementation = value
            End Set
        End Property

        Private ReadOnly Property EntitySetObject As Object Implements IEntityObject.EntitySetObject
            Get
                Return _entitySet
            End Get
        End Property

        Private Sub OnPropertyChanged(propertyName As String) Implements IEntityObject.OnPropertyChanged
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
