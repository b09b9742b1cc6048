' Defines a client payment record whose field values live in a separate implementation object and
' are reached only through the nested DetailsClass. Each public property hands a shared Entry from
' PropertySetProperties to DetailsClass.GetValue or SetValue. That entry carries the delegates
' that find this instance's Data slot, report read-only state, validate, react to changes, and
' move the value to or from ImplementationEntity, which must satisfy IImplementation. The record
' holds scalar payment fields, four audit fields with no set delegate, a row version array, and
' references to tbClientItem and tbSaleService. The shared entries must exist before any instance
' is touched, and DetailsClass's shared constructor arranges this by reading
' PropertySetProperties.Id.
Option Strict On

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Details.Framework
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.LightSwitch.Framework.Base

''' <summary>
''' The class is NotInheritable, and EntityObject is closed over this type and its DetailsClass.
''' Framework code working through the base therefore gets DetailsClass-typed details without
''' casting, and no subclass can add properties that would lack matching entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
Public NotInheritable Class tbClientPayment
    Inherits EntityObject(Of tbClientPayment, tbClientPayment.DetailsClass)

    ''' <summary>
    ''' The parameterless constructor forwards Nothing as the entity set, so both construction paths
    ''' end in the same DetailsClass.Initialize call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Sub New()
        Me.New(Nothing)
    End Sub

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of tbClientPayment))
        ' VB requires MyBase.New as the first statement, so the base part is fully built before
        ' DetailsClass.Initialize receives Me. Any extra setup must be added after both calls, or
        ' it will run before the details object is attached.
        MyBase.New(entitySet)
        DetailsClass.Initialize(Me)
    End Sub

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Private ReadOnly Property Application As Global.Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            ' Returns the process-wide current application typed to this program's DataWorkspace.
            ' It does not depend on this entity's entity set, so it answers the same for attached
            ' and detached instances.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Private ReadOnly Property DataWorkspace As Global.LightSwitchApplication.DataWorkspace
        Get
            ' Walks from this entity's details to its entity set, then to that set's data service,
            ' then to the workspace. DirectCast throws InvalidCastException rather than yielding
            ' Nothing if the workspace is not this program's DataWorkspace type.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property Id As Integer
        Get
            ' Id and every property below follow one pattern: the shared Entry passed here selects
            ' which delegates DetailsClass uses. A new property needs a matching Entry, Data
            ' field, stub, PropertySet accessor and IImplementation member, or the chain breaks.
            Return DetailsClass.GetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id)
        End Get
        Set(ByVal value As Integer)
            ' The write goes through the Id entry, whose _Id_SetImplementationValue stores the
            ' integer on ImplementationEntity unchanged. Nothing in this class checks it for
            ' uniqueness or range.
            DetailsClass.SetValue(Of Integer)(Me, DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property PaymentDate As Date
        Get
            ' The value is read back from ImplementationEntity.PaymentDate through
            ' _PaymentDate_GetImplementationValue, with no further conversion on the way out.
            Return DetailsClass.GetValue(Of Date)(Me, DetailsClass.PropertySetProperties.PaymentDate)
        End Get
        Set(ByVal value As Date)
            ' PaymentDate writes pass through _PaymentDate_SetImplementationValue, which applies
            ' TruncateDate before storing. What reads back is the TruncateDate result, not
            ' necessarily the exact Date that was assigned.
            DetailsClass.SetValue(Of Date)(Me, DetailsClass.PropertySetProperties.PaymentDate, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property PaymentValue As Decimal
        Get
            ' PaymentValue is a Decimal stored and returned as is. Its Validate delegate is empty,
            ' so zero, negative or very large amounts are all accepted by this class.
            Return DetailsClass.GetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.PaymentValue)
        End Get
        Set(ByVal value As Decimal)
            ' No rounding or scale adjustment is applied between this setter and
            ' ImplementationEntity.PaymentValue. Any precision limit comes from the storage behind
            ' the implementation object.
            DetailsClass.SetValue(Of Decimal)(Me, DetailsClass.PropertySetProperties.PaymentValue, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property StartBillingDate As Date
        Get
            Return DetailsClass.GetValue(Of Date)(Me, DetailsClass.PropertySetProperties.StartBillingDate)
        End Get
        Set(ByVal value As Date)
            ' StartBillingDate is also passed through TruncateDate on write. Its validator and the
            ' one for ExpireDate are both empty, so nothing here rejects an ExpireDate earlier
            ' than StartBillingDate.
            DetailsClass.SetValue(Of Date)(Me, DetailsClass.PropertySetProperties.StartBillingDate, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property ExpireDate As Date
        Get
            Return DetailsClass.GetValue(Of Date)(Me, DetailsClass.PropertySetProperties.ExpireDate)
        End Get
        Set(ByVal value As Date)
            ' ExpireDate takes the same TruncateDate path as the other two Date properties. A
            ' comparison between ExpireDate and another date sees the truncated stored value, not
            ' the assigned one.
            DetailsClass.SetValue(Of Date)(Me, DetailsClass.PropertySetProperties.ExpireDate, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property InvoiceNumber As String
        Get
            ' InvoiceNumber may be Nothing or empty. No length, format or duplicate check exists
            ' in this class, because _InvoiceNumber_Validate adds no results.
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.InvoiceNumber)
        End Get
        Set(ByVal value As String)
            DetailsClass.SetValue(Of String)(Me, DetailsClass.PropertySetProperties.InvoiceNumber, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property PaymentType As String
        Get
            ' PaymentType is free text. Nothing here limits it to a fixed set of values, so
            ' callers comparing it should not assume a closed list.
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.PaymentType)
        End Get
        Set(ByVal value As String)
            DetailsClass.SetValue(Of String)(Me, DetailsClass.PropertySetProperties.PaymentType, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property Obs As String
        Get
            ' Obs uses the same unchecked string path as InvoiceNumber and PaymentType, with no
            ' length or content limit enforced by this class.
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.Obs)
        End Get
        Set(ByVal value As String)
            DetailsClass.SetValue(Of String)(Me, DetailsClass.PropertySetProperties.Obs, value)
        End Set
    End Property

    ''' <summary>
    ''' CreatedBy has no setter here. Its Entry registers Nothing in the set-delegate position and
    ''' IImplementation declares it ReadOnly, so its value can only come from the implementation
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public ReadOnly Property CreatedBy As String
        Get
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' CreatedByInfo has no DetailsClass entry, Data slot or PropertySet accessor. It is computed
    ''' from CreatedBy, so framework tracking of CreatedBy does not cover it.
    ''' </summary>
    Public ReadOnly Property CreatedByInfo As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Each read repeats the factory lookup and the ResolvePerson call; nothing is
            ' cached here.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.CreatedBy)
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public ReadOnly Property Created As System.Nullable(Of DateTimeOffset)
        Get
            ' Created is a Nullable(Of DateTimeOffset), so readers must check HasValue before
            ' using Value. Like CreatedBy, its entry has no set delegate.
            Return DetailsClass.GetValue(Of System.Nullable(Of DateTimeOffset))(Me, DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public ReadOnly Property ModifiedBy As String
        Get
            ' ModifiedBy follows the CreatedBy pattern: read-only here, with the value supplied
            ' only by ImplementationEntity.ModifiedBy.
            Return DetailsClass.GetValue(Of String)(Me, DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Because this is derived on each read and has no entry, a change to ModifiedBy becomes
    ''' visible here on the next access without any notification from this property.
    ''' </summary>
    Public ReadOnly Property ModifiedByInfo As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Same uncached lookup as CreatedByInfo, applied to ModifiedBy.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.ModifiedBy)
        End Get
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public ReadOnly Property Modified As System.Nullable(Of DateTimeOffset)
        Get
            ' Modified is nullable like Created, and comes only from ImplementationEntity.Modified
            ' through _Modified_GetImplementationValue.
            Return DetailsClass.GetValue(Of System.Nullable(Of DateTimeOffset))(Me, DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>
    ''' EditorBrowsable Advanced hides RowVersion from ordinary member lists, but it stays public
    ''' and settable from code.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property RowVersion As Byte()
        Get
            Return DetailsClass.GetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(ByVal value As Byte())
            ' The byte array goes through _RowVersion_SetImplementationValue, which assigns it to
            ' ImplementationEntity.RowVersion without any length check. Changing the array after
            ' assignment therefore has to be weighed against that direct hand-off.
            DetailsClass.SetValue(Of Byte())(Me, DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property tbClientItem As Global.LightSwitchApplication.tbClientItem
        Get
            ' Reads the related tbClientItem. The entry converts the implementation's
            ' IEntityImplementation into the tbClientItem wrapper through
            ' d.GetImplementationValue, so callers never see the raw implementation object.
            Return DetailsClass.GetValue(Of Global.LightSwitchApplication.tbClientItem)(Me, DetailsClass.PropertySetProperties.tbClientItem)
        End Get
        Set(ByVal value As Global.LightSwitchApplication.tbClientItem)
            ' Assigning a tbClientItem reaches d.SetImplementationValue, which writes the
            ' implementation side through the lambda in _tbClientItem_SetImplementationValue.
            ' Nothing here makes the reference required, so Nothing is not rejected by this class.
            DetailsClass.SetValue(Of Global.LightSwitchApplication.tbClientItem)(Me, DetailsClass.PropertySetProperties.tbClientItem, value)
        End Set
    End Property

    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public Property tbSaleService As Global.LightSwitchApplication.tbSaleService
        Get
            ' tbSaleService uses the same reference-property route as tbClientItem, typed to
            ' tbSaleService and its own DetailsClass.
            Return DetailsClass.GetValue(Of Global.LightSwitchApplication.tbSaleService)(Me, DetailsClass.PropertySetProperties.tbSaleService)
        End Get
        Set(ByVal value As Global.LightSwitchApplication.tbSaleService)
            ' Writes go through _tbSaleService_SetImplementationValue, whose lambda sets
            ' ImplementationEntity.tbSaleService.
            DetailsClass.SetValue(Of Global.LightSwitchApplication.tbSaleService)(Me, DetailsClass.PropertySetProperties.tbSaleService, value)
        End Set
    End Property

    ''' <summary>
    ''' DetailsClass holds one Data slot per property plus the shared type entry. Its base type
    ''' arguments fix IImplementation as the storage contract, PropertySet as the typed view, and
    ''' plain command and method sets.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
    Public NotInheritable Class DetailsClass
        Inherits EntityDetails(Of tbClientPayment, DetailsClass, DetailsClass.IImplementation, DetailsClass.PropertySet, EntityCommandSet(Of tbClientPayment, DetailsClass), EntityMethodSet(Of tbClientPayment, DetailsClass))

        ''' <summary>
        ''' The shared type entry is created once in the shared constructor. It bundles the factory,
        ''' the creation hook and the save-with-errors predicate for every tbClientPayment.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __tbClientPaymentEntry As EntityDetails(Of tbClientPayment, DetailsClass).Entry
        ''' <summary>
        ''' These per-instance Data fields are not read by the entity class. Each is reached only
        ''' when the framework invokes the matching _X_Stub, which hands that field to a callback.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Id As EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PaymentDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PaymentValue As EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _StartBillingDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ExpireDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _InvoiceNumber As EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _PaymentType As EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Obs As EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data
        ''' <summary>
        ''' The audit fields CreatedBy, Created, ModifiedBy and Modified still get storage Data
        ''' slots even though their entries have no set delegate.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _CreatedBy As EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Created As EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _ModifiedBy As EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _Modified As EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data
        ''' <summary>
        ''' RowVersion has a storage slot like the scalar fields. Its public setter shows it is
        ''' writable through the entity as well as from the implementation.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _RowVersion As EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte()).Data
        ''' <summary>
        ''' Reference properties use EntityReferenceProperty Data instead of EntityStorageProperty
        ''' Data. The extra core-value and refresh delegates in their entries work against these
        ''' slots.
        ''' </summary>
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _tbClientItem As EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem).Data
        <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
        Private _tbSaleService As EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService).Data

        Shared Sub New()
            ' AddressOf binds the three shared routines below. The framework calls them for the
            ' whole type, not for each property.
            __tbClientPaymentEntry = New EntityDetails(Of tbClientPayment, DetailsClass).Entry(AddressOf __tbClientPayment_CreateNew, AddressOf __tbClientPayment_Created, AddressOf __tbClientPayment_AllowSaveWithErrors)

            ' Reading PropertySetProperties.Id ensures that class's shared fields, and so every
            ' property Entry, are initialized by the time DetailsClass's shared setup finishes.
            ' This happens before any instance needs an entry.
            Dim idEntry As EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer).Entry = PropertySetProperties.Id
        End Sub

        Private Shared Function __tbClientPayment_CreateNew(es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of tbClientPayment)) As tbClientPayment
            ' Creating instances through the public constructor with the given set means
            ' DetailsClass.Initialize runs for framework-made entities exactly as for ones built
            ' in user code.
            Return New tbClientPayment(es)
        End Function

        ''' <summary>
        ''' The hook is empty, so a new payment starts with whatever defaults ImplementationEntity
        ''' provides. PaymentDate, PaymentValue and the other fields are not preset here.
        ''' </summary>
        Private Shared Sub __tbClientPayment_Created(e As tbClientPayment)
        End Sub

        Private Shared Function __tbClientPayment_AllowSaveWithErrors(e As tbClientPayment) As Boolean

            ' The argument e is never inspected, so the same False answer is returned for every
            ' instance, whatever its state or validation results.
            Return False
        End Function

        Public Shadows ReadOnly Property Commands As EntityCommandSet(Of tbClientPayment, DetailsClass)
            Get
                ' Shadows re-exposes the base Commands with the concrete command-set type, so
                ' callers need no cast. The underlying object is still MyBase.Commands.
                Return MyBase.Commands
            End Get
        End Property

        Public Shadows ReadOnly Property Methods As EntityMethodSet(Of tbClientPayment, DetailsClass)
            Get
                ' Shadows re-exposes the base Methods with the concrete method-set type, and the
                ' object returned is still MyBase.Methods.
                Return MyBase.Methods
            End Get
        End Property

        Public Shadows ReadOnly Property Properties As PropertySet
            Get
                ' Returning the typed PropertySet gives callers named accessors such as
                ' Properties.PaymentDate, instead of lookups by entry.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' PropertySet is a typed facade over the base property set. Each accessor looks up the
        ''' item registered for one shared Entry and casts it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Public NotInheritable Class PropertySet
            Inherits EntityPropertySet(Of tbClientPayment, DetailsClass)

            Public ReadOnly Property Id As EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing, rather than throwing, if the item stored for this
                    ' entry is not the expected EntityStorageProperty type, so callers should
                    ' guard before dereferencing.
                    Return TryCast(GetItem(PropertySetProperties.Id), EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer))
                End Get
            End Property
            Public ReadOnly Property PaymentDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date)
                Get
                    Return TryCast(GetItem(PropertySetProperties.PaymentDate), EntityStorageProperty(Of tbClientPayment, DetailsClass, Date))
                End Get
            End Property
            Public ReadOnly Property PaymentValue As EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal)
                Get
                    Return TryCast(GetItem(PropertySetProperties.PaymentValue), EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal))
                End Get
            End Property
            Public ReadOnly Property StartBillingDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date)
                Get
                    Return TryCast(GetItem(PropertySetProperties.StartBillingDate), EntityStorageProperty(Of tbClientPayment, DetailsClass, Date))
                End Get
            End Property
            Public ReadOnly Property ExpireDate As EntityStorageProperty(Of tbClientPayment, DetailsClass, Date)
                Get
                    Return TryCast(GetItem(PropertySetProperties.ExpireDate), EntityStorageProperty(Of tbClientPayment, DetailsClass, Date))
                End Get
            End Property
            Public ReadOnly Property InvoiceNumber As EntityStorageProperty(Of tbClientPayment, DetailsClass, String)
                Get
                    Return TryCast(GetItem(PropertySetProperties.InvoiceNumber), EntityStorageProperty(Of tbClientPayment, DetailsClass, String))
                End Get
            End Property
            Public ReadOnly Property PaymentType As EntityStorageProperty(Of tbClientPayment, DetailsClass, String)
                Get
                    Return TryCast(GetItem(PropertySetProperties.PaymentType), EntityStorageProperty(Of tbClientPayment, DetailsClass, String))
                End Get
            End Property
            Public ReadOnly Property Obs As EntityStorageProperty(Of tbClientPayment, DetailsClass, String)
                Get
                    Return TryCast(GetItem(PropertySetProperties.Obs), EntityStorageProperty(Of tbClientPayment, DetailsClass, String))
                End Get
            End Property
            Public ReadOnly Property CreatedBy As EntityStorageProperty(Of tbClientPayment, DetailsClass, String)
                Get
                    ' The CreatedBy property object exists like the others. Whether it can be
                    ' written depends on its entry, which has Nothing as the set delegate.
                    Return TryCast(GetItem(PropertySetProperties.CreatedBy), EntityStorageProperty(Of tbClientPayment, DetailsClass, String))
                End Get
            End Property
            Public ReadOnly Property Created As EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(GetItem(PropertySetProperties.Created), EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)))
                End Get
            End Property
            Public ReadOnly Property ModifiedBy As EntityStorageProperty(Of tbClientPayment, DetailsClass, String)
                Get
                    Return TryCast(GetItem(PropertySetProperties.ModifiedBy), EntityStorageProperty(Of tbClientPayment, DetailsClass, String))
                End Get
            End Property
            Public ReadOnly Property Modified As EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(GetItem(PropertySetProperties.Modified), EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)))
                End Get
            End Property
            Public ReadOnly Property RowVersion As EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte())
                Get
                    Return TryCast(GetItem(PropertySetProperties.RowVersion), EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte()))
                End Get
            End Property
            Public ReadOnly Property tbClientItem As EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem)
                Get
                    ' Reference accessors cast to EntityReferenceProperty, the same type used by
                    ' the reference Data slots in DetailsClass.
                    Return TryCast(GetItem(PropertySetProperties.tbClientItem), EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem))
                End Get
            End Property
            Public ReadOnly Property tbSaleService As EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService)
                Get
                    Return TryCast(GetItem(PropertySetProperties.tbSaleService), EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService))
                End Get
            End Property
        End Class

        ''' <summary>
        ''' PropertySetProperties is Friend and holds only shared entries. Its field initializers
        ''' run in declaration order the first time the class's shared fields are needed, which
        ''' DetailsClass's shared constructor triggers.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), DebuggerNonUserCode()> _
        Friend Class PropertySetProperties

            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer).Entry("Id", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer).Data)(AddressOf _Id_Stub), _
                  AddressOf _Id_ComputeIsReadOnly, _
                  AddressOf _Id_Validate, _
                  AddressOf _Id_GetImplementationValue, _
                  AddressOf _Id_SetImplementationValue, _
                  AddressOf _Id_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly PaymentDate As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Entry("PaymentDate", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data)(AddressOf _PaymentDate_Stub), _
                  AddressOf _PaymentDate_ComputeIsReadOnly, _
                  AddressOf _PaymentDate_Validate, _
                  AddressOf _PaymentDate_GetImplementationValue, _
                  AddressOf _PaymentDate_SetImplementationValue, _
                  AddressOf _PaymentDate_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly PaymentValue As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal).Entry("PaymentValue", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal).Data)(AddressOf _PaymentValue_Stub), _
                  AddressOf _PaymentValue_ComputeIsReadOnly, _
                  AddressOf _PaymentValue_Validate, _
                  AddressOf _PaymentValue_GetImplementationValue, _
                  AddressOf _PaymentValue_SetImplementationValue, _
                  AddressOf _PaymentValue_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly StartBillingDate As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Entry("StartBillingDate", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data)(AddressOf _StartBillingDate_Stub), _
                  AddressOf _StartBillingDate_ComputeIsReadOnly, _
                  AddressOf _StartBillingDate_Validate, _
                  AddressOf _StartBillingDate_GetImplementationValue, _
                  AddressOf _StartBillingDate_SetImplementationValue, _
                  AddressOf _StartBillingDate_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ExpireDate As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Entry("ExpireDate", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data)(AddressOf _ExpireDate_Stub), _
                  AddressOf _ExpireDate_ComputeIsReadOnly, _
                  AddressOf _ExpireDate_Validate, _
                  AddressOf _ExpireDate_GetImplementationValue, _
                  AddressOf _ExpireDate_SetImplementationValue, _
                  AddressOf _ExpireDate_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly InvoiceNumber As New EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Entry("InvoiceNumber", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data)(AddressOf _InvoiceNumber_Stub), _
                  AddressOf _InvoiceNumber_ComputeIsReadOnly, _
                  AddressOf _InvoiceNumber_Validate, _
                  AddressOf _InvoiceNumber_GetImplementationValue, _
                  AddressOf _InvoiceNumber_SetImplementationValue, _
                  AddressOf _InvoiceNumber_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly PaymentType As New EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Entry("PaymentType", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data)(AddressOf _PaymentType_Stub), _
                  AddressOf _PaymentType_ComputeIsReadOnly, _
                  AddressOf _PaymentType_Validate, _
                  AddressOf _PaymentType_GetImplementationValue, _
                  AddressOf _PaymentType_SetImplementationValue, _
                  AddressOf _PaymentType_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Obs As New EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Entry("Obs", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data)(AddressOf _Obs_Stub), _
                  AddressOf _Obs_ComputeIsReadOnly, _
                  AddressOf _Obs_Validate, _
                  AddressOf _Obs_GetImplementationValue, _
                  AddressOf _Obs_SetImplementationValue, _
                  AddressOf _Obs_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CreatedBy As New EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Entry("CreatedBy", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), _
                  AddressOf _CreatedBy_ComputeIsReadOnly, _
                  AddressOf _CreatedBy_Validate, _
                  AddressOf _CreatedBy_GetImplementationValue, _
                  Nothing, _
                  AddressOf _CreatedBy_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Created As New EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Entry("Created", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), _
                  AddressOf _Created_ComputeIsReadOnly, _
                  AddressOf _Created_Validate, _
                  AddressOf _Created_GetImplementationValue, _
                  Nothing, _
                  AddressOf _Created_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModifiedBy As New EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Entry("ModifiedBy", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), _
                  AddressOf _ModifiedBy_ComputeIsReadOnly, _
                  AddressOf _ModifiedBy_Validate, _
                  AddressOf _ModifiedBy_GetImplementationValue, _
                  Nothing, _
                  AddressOf _ModifiedBy_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Modified As New EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Entry("Modified", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), _
                  AddressOf _Modified_ComputeIsReadOnly, _
                  AddressOf _Modified_Validate, _
                  AddressOf _Modified_GetImplementationValue, _
                  Nothing, _
                  AddressOf _Modified_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As New EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte()).Entry("RowVersion", _
                  New DetailsStub(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), _
                  AddressOf _RowVersion_ComputeIsReadOnly, _
                  AddressOf _RowVersion_Validate, _
                  AddressOf _RowVersion_GetImplementationValue, _
                  AddressOf _RowVersion_SetImplementationValue, _
                  AddressOf _RowVersion_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbClientItem As New EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem).Entry("tbClientItem", _
                  New DetailsStub(Of DetailsClass, EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem).Data)(AddressOf _tbClientItem_Stub), _
                  AddressOf _tbClientItem_ComputeIsReadOnly, _
                  AddressOf _tbClientItem_Validate, _
                  AddressOf _tbClientItem_GetCoreImplementationValue, _
                  AddressOf _tbClientItem_GetImplementationValue, _
                  AddressOf _tbClientItem_SetImplementationValue, _
                  AddressOf _tbClientItem_Refresh, _
                  AddressOf _tbClientItem_OnValueChanged)
            <DebuggerBrowsable(DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbSaleService As New EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService).Entry("tbSaleService", _
                  New DetailsStub(Of DetailsClass, EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService).Data)(AddressOf _tbSaleService_Stub), _
                  AddressOf _tbSaleService_ComputeIsReadOnly, _
                  AddressOf _tbSaleService_Validate, _
                  AddressOf _tbSaleService_GetCoreImplementationValue, _
                  AddressOf _tbSaleService_GetImplementationValue, _
                  AddressOf _tbSaleService_SetImplementationValue, _
                  AddressOf _tbSaleService_Refresh, _
                  AddressOf _tbSaleService_OnValueChanged)

            ' stubs and designer support routines
            Private Shared Sub _Id_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Integer).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes this instance's own _Id Data field and the opaque sf object to
                ' the framework callback c. This lets shared code reach per-instance storage
                ' without reflection.
                c(d, d._Id, sf)
            End Sub

            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                ' The answer is False for every instance, so no condition in this class makes Id
                ' read-only at run time.
                Return False
            End Function

            ''' <summary>
            ''' The validator adds nothing to r. Any rule added here would run for Id through the
            ''' entry registered above.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Id_GetImplementationValue(ByVal d As DetailsClass) As Integer
                ' Reads straight from the implementation object, so the entity's Id is whatever
                ' ImplementationEntity currently holds.
                Return d.ImplementationEntity.Id
            End Function
            Private Shared Sub _Id_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub
            ''' <summary>
            ''' The change hook is empty, so setting Id triggers no extra work in this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _PaymentDate_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes _PaymentDate Data to the callback, as for Id.
                c(d, d._PaymentDate, sf)
            End Sub

            Private Shared Function _PaymentDate_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _PaymentDate_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _PaymentDate_GetImplementationValue(ByVal d As DetailsClass) As Date
                ' The stored, already truncated value is returned as is, with no conversion on
                ' read.
                Return d.ImplementationEntity.PaymentDate
            End Function
            Private Shared Sub _PaymentDate_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Date)
                ' TruncateDate is applied only on this write path. A value placed on
                ' ImplementationEntity by other means is not passed through it here.
                d.ImplementationEntity.PaymentDate = TruncateDate(v)
            End Sub
            Private Shared Sub _PaymentDate_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _PaymentValue_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Decimal).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes the _PaymentValue Data slot to the callback.
                c(d, d._PaymentValue, sf)
            End Sub

            Private Shared Function _PaymentValue_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' The empty validator accepts any Decimal amount, including zero and negatives.
            ''' </summary>
            Private Shared Sub _PaymentValue_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _PaymentValue_GetImplementationValue(ByVal d As DetailsClass) As Decimal
                Return d.ImplementationEntity.PaymentValue
            End Function
            Private Shared Sub _PaymentValue_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Decimal)
                ' The Decimal is assigned unchanged, with no rounding before it reaches the
                ' implementation.
                d.ImplementationEntity.PaymentValue = v
            End Sub
            Private Shared Sub _PaymentValue_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _StartBillingDate_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes the _StartBillingDate Data slot to the callback.
                c(d, d._StartBillingDate, sf)
            End Sub

            Private Shared Function _StartBillingDate_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _StartBillingDate_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _StartBillingDate_GetImplementationValue(ByVal d As DetailsClass) As Date
                Return d.ImplementationEntity.StartBillingDate
            End Function
            Private Shared Sub _StartBillingDate_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Date)
                ' StartBillingDate gets the same TruncateDate step as PaymentDate before it is
                ' stored.
                d.ImplementationEntity.StartBillingDate = TruncateDate(v)
            End Sub
            Private Shared Sub _StartBillingDate_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _ExpireDate_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Date).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._ExpireDate, sf)
            End Sub

            Private Shared Function _ExpireDate_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' The empty validator means no ordering check against StartBillingDate is made for
            ''' ExpireDate.
            ''' </summary>
            Private Shared Sub _ExpireDate_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _ExpireDate_GetImplementationValue(ByVal d As DetailsClass) As Date
                Return d.ImplementationEntity.ExpireDate
            End Function
            Private Shared Sub _ExpireDate_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Date)
                ' ExpireDate is truncated like the other dates. Comparing it with StartBillingDate
                ' compares two TruncateDate results.
                d.ImplementationEntity.ExpireDate = TruncateDate(v)
            End Sub
            Private Shared Sub _ExpireDate_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _InvoiceNumber_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes the _InvoiceNumber Data slot to the callback.
                c(d, d._InvoiceNumber, sf)
            End Sub

            Private Shared Function _InvoiceNumber_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _InvoiceNumber_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _InvoiceNumber_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.InvoiceNumber
            End Function
            Private Shared Sub _InvoiceNumber_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                ' The string reference, Nothing included, is stored on the implementation without
                ' trimming or length checks.
                d.ImplementationEntity.InvoiceNumber = v
            End Sub
            Private Shared Sub _InvoiceNumber_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _PaymentType_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._PaymentType, sf)
            End Sub

            Private Shared Function _PaymentType_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _PaymentType_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _PaymentType_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.PaymentType
            End Function
            Private Shared Sub _PaymentType_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                ' PaymentType is stored unchanged. Case and spacing are kept exactly as given.
                d.ImplementationEntity.PaymentType = v
            End Sub
            Private Shared Sub _PaymentType_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _Obs_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._Obs, sf)
            End Sub

            Private Shared Function _Obs_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _Obs_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Obs_GetImplementationValue(ByVal d As DetailsClass) As String
                Return d.ImplementationEntity.Obs
            End Function
            Private Shared Sub _Obs_SetImplementationValue(ByVal d As DetailsClass, ByVal v As String)
                ' Obs is stored unchanged, with no length limit applied here.
                d.ImplementationEntity.Obs = v
            End Sub
            Private Shared Sub _Obs_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _CreatedBy_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._CreatedBy, sf)
            End Sub

            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                ' Returns False like every other property. CreatedBy is kept read-only through the
                ' entity by the Nothing set delegate and the ReadOnly declarations, not by this
                ' function.
                Return False
            End Function

            Private Shared Sub _CreatedBy_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As DetailsClass) As String
                ' This getter is the only path by which a CreatedBy value enters the entity, since
                ' no matching set routine is registered.
                Return d.ImplementationEntity.CreatedBy
            End Function

            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _Created_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes the _Created Data slot to the callback.
                c(d, d._Created, sf)
            End Sub

            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _Created_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Created_GetImplementationValue(ByVal d As DetailsClass) As System.Nullable(Of DateTimeOffset)
                ' The nullable value is returned as is, so a missing timestamp reaches callers as
                ' a Nullable without a value.
                Return d.ImplementationEntity.Created
            End Function

            Private Shared Sub _Created_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _ModifiedBy_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, String).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._ModifiedBy, sf)
            End Sub

            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As DetailsClass) As String
                ' ModifiedBy comes only from the implementation, and no set routine exists for it
                ' here.
                Return d.ImplementationEntity.ModifiedBy
            End Function

            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _Modified_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, System.Nullable(Of DateTimeOffset)).Data), ByVal d As DetailsClass, ByVal sf As Object)
                c(d, d._Modified, sf)
            End Sub

            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _Modified_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _Modified_GetImplementationValue(ByVal d As DetailsClass) As System.Nullable(Of DateTimeOffset)
                ' Modified is read from the implementation, and no set routine exists for it here.
                Return d.ImplementationEntity.Modified
            End Function

            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _RowVersion_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityStorageProperty(Of tbClientPayment, DetailsClass, Byte()).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub passes the _RowVersion Data slot to the callback.
                c(d, d._RowVersion, sf)
            End Sub

            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Byte())
                ' The incoming array is assigned directly to the implementation property, with no
                ' copy made in this routine.
                d.ImplementationEntity.RowVersion = v
            End Sub
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _tbClientItem_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbClientItem).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub hands over the EntityReferenceProperty Data slot for tbClientItem,
                ' which the reference get, set and refresh routines below also use.
                c(d, d._tbClientItem, sf)
            End Sub

            Private Shared Function _tbClientItem_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _tbClientItem_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _tbClientItem_GetCoreImplementationValue(ByVal d As DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the raw IEntityImplementation held by the implementation object, before
                ' any wrapping into a tbClientItem entity.
                Return d.ImplementationEntity.tbClientItem
            End Function

            Private Shared Function _tbClientItem_GetImplementationValue(ByVal d As DetailsClass) As Global.LightSwitchApplication.tbClientItem
                ' Delegates to the base helper with the shared tbClientItem entry and this
                ' instance's Data slot. Passing tbClientItem's DetailsClass lets it produce the
                ' typed wrapper.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.tbClientItem, Global.LightSwitchApplication.tbClientItem.DetailsClass)(tbClientItem, d._tbClientItem)
            End Function
            Private Shared Sub _tbClientItem_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Global.LightSwitchApplication.tbClientItem)
                ' The lambda tells the base helper how to write the related implementation onto
                ' ImplementationEntity; i is the implementation and ev the target's implementation
                ' value.
                d.SetImplementationValue(Of Global.LightSwitchApplication.tbClientItem, Global.LightSwitchApplication.tbClientItem.DetailsClass)(tbClientItem, d._tbClientItem, Sub(i, ev) i.tbClientItem = ev, v)
            End Sub
            Private Shared Sub _tbClientItem_Refresh(ByVal d As DetailsClass)
                ' Refresh re-reads the navigation property for this instance through the same
                ' entry and Data slot used for get and set.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.tbClientItem)(tbClientItem, d._tbClientItem)
            End Sub
            Private Shared Sub _tbClientItem_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

            '-------------------------------------
            Private Shared Sub _tbSaleService_Stub(ByVal c As DetailsCallback(Of DetailsClass, EntityReferenceProperty(Of tbClientPayment, DetailsClass, Global.LightSwitchApplication.tbSaleService).Data), ByVal d As DetailsClass, ByVal sf As Object)
                ' The stub hands over the tbSaleService reference Data slot.
                c(d, d._tbSaleService, sf)
            End Sub

            Private Shared Function _tbSaleService_ComputeIsReadOnly(ByVal e As tbClientPayment) As Boolean
                Return False
            End Function

            Private Shared Sub _tbSaleService_Validate(ByVal e As tbClientPayment, _
                  ByVal r As EntityValidationResultsBuilder)

            End Sub

            Private Shared Function _tbSaleService_GetCoreImplementationValue(ByVal d As DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the raw IEntityImplementation for tbSaleService, before wrapping.
                Return d.ImplementationEntity.tbSaleService
            End Function

            Private Shared Function _tbSaleService_GetImplementationValue(ByVal d As DetailsClass) As Global.LightSwitchApplication.tbSaleService
                ' Uses the same base helper as tbClientItem, with the tbSaleService entry and
                ' slot, to return a typed tbSaleService.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.tbSaleService, Global.LightSwitchApplication.tbSaleService.DetailsClass)(tbSaleService, d._tbSaleService)
            End Function
            Private Shared Sub _tbSaleService_SetImplementationValue(ByVal d As DetailsClass, ByVal v As Global.LightSwitchApplication.tbSaleService)
                ' The lambda writes the target implementation onto
                ' ImplementationEntity.tbSaleService.
                d.SetImplementationValue(Of Global.LightSwitchApplication.tbSaleService, Global.LightSwitchApplication.tbSaleService.DetailsClass)(tbSaleService, d._tbSaleService, Sub(i, ev) i.tbSaleService = ev, v)
            End Sub
            Private Shared Sub _tbSaleService_Refresh(ByVal d As DetailsClass)
                ' Refreshes the tbSaleService navigation property for this instance via its entry
                ' and Data slot.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.tbSaleService)(tbSaleService, d._tbSaleService)
            End Sub
            Private Shared Sub _tbSaleService_OnValueChanged(ByVal e As tbClientPayment)
            End Sub

        End Class

        ''' <summary>
        ''' IImplementation is the contract every storage object behind this entity must meet. Each
        ''' GetImplementationValue and SetImplementationValue routine above reads or writes one
        ''' member of it.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            Property Id As Integer
            Property PaymentDate As Date
            Property PaymentValue As Decimal
            Property StartBillingDate As Date
            Property ExpireDate As Date
            Property InvoiceNumber As String
            Property PaymentType As String
            Property Obs As String
            ''' <summary>
            ''' Four audit members are ReadOnly in the contract, which matches the Nothing set
            ''' delegates in their entries.
            ''' </summary>
            ReadOnly Property CreatedBy As String
            ReadOnly Property Created As System.Nullable(Of DateTimeOffset)
            ReadOnly Property ModifiedBy As String
            ReadOnly Property Modified As System.Nullable(Of DateTimeOffset)
            Property RowVersion As Byte()
            ''' <summary>
            ''' Both references are typed as IEntityImplementation rather than entity classes. The
            ''' reference routines above convert between these values and tbClientItem or
            ''' tbSaleService.
            ''' </summary>
            Property tbClientItem As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            Property tbSaleService As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        End Interface
    End Class

End Class
