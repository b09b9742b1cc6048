' Exposes a data service over eight entity sets, with a lookup pair by nullable integer Id for
' each set. Set properties read their value through DataServiceDetails.GetValue, keyed by a shared
' entry. Lookup functions fetch a typed method object from Details.Methods, create an invocation
' from the boxed Id, cast it and call Execute. The nested DetailsClass owns one private Data field
' per set and per lookup. Shared Entry objects in MethodSetProperties and PropertySetProperties
' each pair a name with a stub that hands the framework that field. Adding a set means adding a
' property, storage field, entry, stub and typed accessor together, because each refers to the
' others.
Option Strict On
Option Explicit On

Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework

''' <summary>
''' The class passes itself and DetailsClass as type arguments to the DataService base, so the base
''' works with these concrete types. DebuggerNonUserCode makes the debugger step over these members
''' when Just My Code is enabled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<System.Diagnostics.DebuggerNonUserCode>
Public Class ApplicationData
    Inherits Microsoft.LightSwitch.Framework.Base.DataService(Of ApplicationData, ApplicationData.DetailsClass)

    ''' <summary>
    ''' The constructor has no body. EditorBrowsable Never hides it from IntelliSense, but it stays
    ''' public, so anything outside the class can still create an instance with New.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The property has no backing field in this class. Its value comes from the details machinery,
    ''' selected by the entry PropertySetProperties.Schedules. The entry, not the property's own
    ''' name, decides which storage is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property Schedules As Microsoft.LightSwitch.Framework.EntitySet(Of Schedule)
        Get
            ' GetValue is a shared generic method on the base details type. It is given this
            ' instance and the shared entry. Its type argument Schedule matches the element type
            ' of that entry's DataServiceEntitySetProperty, so both must change together if the
            ' entity type is renamed.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of Schedule)(Me, ApplicationData.DetailsClass.PropertySetProperties.Schedules)
        End Get
    End Property

    ''' <summary>
    ''' tbClient is the only set whose element type is not the singular of the property name. Its
    ''' entities are tbClientItem, and the two lookups keep the tbClient prefix rather than a plural
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbClient As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientItem)
        Get
            ' The read is keyed by PropertySetProperties.tbClient, whose stub hands the framework
            ' the private _tbClient field in DetailsClass. Renaming only one of these members
            ' breaks that chain at compile time.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbClientItem)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbClient)
        End Get
    End Property

    ''' <summary>
    ''' The property is read-only, so callers cannot assign a different EntitySet. They work with
    ''' whatever set the details machinery returns for tbClientMihaLevel entities.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbClientMihaLevels As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientMihaLevel)
        Get
            ' Every read goes through GetValue again. Nothing is cached in ApplicationData itself
            ' between reads, because the class declares no fields.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbClientMihaLevel)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbClientMihaLevels)
        End Get
    End Property

    ''' <summary>
    ''' Holds tbClientObjective entities. The element type follows the same plural-to-singular
    ''' naming used by every set except tbClient.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbClientObjectives As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientObjective)
        Get
            ' Keyed by PropertySetProperties.tbClientObjectives. The stub on that entry reads
            ' _tbClientObjectives, so entry, stub and field form one chain per set.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbClientObjective)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbClientObjectives)
        End Get
    End Property

    ''' <summary>
    ''' Holds tbClientPayment entities. The set is paired with tbClientPayments_Single and
    ''' tbClientPayments_SingleOrDefault for fetching one payment by Id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbClientPayments As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientPayment)
        Get
            ' The entry is a shared readonly field, so every ApplicationData instance uses the
            ' same key. The storage actually reached is the instance field of whichever
            ' DetailsClass the stub is given.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbClientPayment)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbClientPayments)
        End Get
    End Property

    ''' <summary>
    ''' Holds tbFitnessEvaluation entities. Like the other sets, it is declared as
    ''' Microsoft.LightSwitch.Framework.EntitySet of the entity type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbFitnessEvaluations As Microsoft.LightSwitch.Framework.EntitySet(Of tbFitnessEvaluation)
        Get
            ' Passing Me lets the shared GetValue find this service's details. The entry then
            ' tells it which of the eight set fields to use.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbFitnessEvaluation)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbFitnessEvaluations)
        End Get
    End Property

    ''' <summary>
    ''' Holds tbMediaChannel entities and has the same read-only shape as the sets above. Only the
    ''' type argument and the entry differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbMediaChannels As Microsoft.LightSwitch.Framework.EntitySet(Of tbMediaChannel)
        Get
            ' Keyed by PropertySetProperties.tbMediaChannels. A mismatch between this entry and
            ' the tbMediaChannel type argument would surface where GetValue is called.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbMediaChannel)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbMediaChannels)
        End Get
    End Property

    ''' <summary>
    ''' Holds tbSaleService entities. It is the last of the eight sets, and its entry, stub and
    ''' storage field are likewise last in their classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public ReadOnly Property tbSaleServices As Microsoft.LightSwitch.Framework.EntitySet(Of tbSaleService)
        Get
            ' Reads through PropertySetProperties.tbSaleServices. That entry's name string is
            ' "tbSaleServices", the same as this property's name.
            Return Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass).GetValue(Of tbSaleService)(Me, ApplicationData.DetailsClass.PropertySetProperties.tbSaleServices)
        End Get
    End Property

    ''' <summary>
    ''' Fetches one Schedule by Id by running the Schedules_Single query method through the details
    ''' machinery. The result is whatever that method's Execute produces; this function adds no
    ''' filtering or checks of its own.
    ''' </summary>
    Public Function Schedules_Single(Id As Nullable(Of Integer)) As Schedule
        ' The Id is boxed into a one-element object array. An Id of 7 becomes an array holding
        ' Integer 7, while an Id with no value becomes an array holding Nothing, because an empty
        ' Nullable boxes to Nothing. DirectCast then requires a MethodInvocation that returns
        ' Schedule and throws InvalidCastException otherwise, before Execute runs it.
        Return DirectCast(MyBase.Details.Methods.Schedules_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Schedule)).Execute()
    End Function

    ''' <summary>
    ''' Has the same shape as Schedules_Single but invokes a different method entry. Any difference
    ''' in outcome when no Schedule has the Id comes from that method, not from code here.
    ''' </summary>
    Public Function Schedules_SingleOrDefault(Id As Nullable(Of Integer)) As Schedule
        ' Details is typed as DetailsClass here, and its shadowing Methods property returns
        ' MethodSet. That is why this call can name Schedules_SingleOrDefault as a property
        ' instead of looking it up by string.
        Return DirectCast(MyBase.Details.Methods.Schedules_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, Schedule)).Execute()
    End Function

    ''' <summary>
    ''' Returns a tbClientItem, matching the element type of the tbClient set. A plain Integer
    ''' argument converts to Nullable(Of Integer) by widening, which Option Strict allows without a
    ''' cast.
    ''' </summary>
    Public Function tbClient_Single(Id As Nullable(Of Integer)) As tbClientItem
        ' A new object array is built on every call, so no argument state is shared between this
        ' lookup's invocations or those of any other lookup.
        Return DirectCast(MyBase.Details.Methods.tbClient_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault counterpart for tbClientItem. It resolves
    ''' Details.Methods.tbClient_SingleOrDefault and returns its result under the same cast.
    ''' </summary>
    Public Function tbClient_SingleOrDefault(Id As Nullable(Of Integer)) As tbClientItem
        ' If the MethodSet accessor returned Nothing, because its own TryCast failed, the
        ' CreateInvocation call here would throw a NullReferenceException before any query ran.
        Return DirectCast(MyBase.Details.Methods.tbClient_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbClientMihaLevel by Id through the tbClientMihaLevels_Single method object.
    ''' </summary>
    Public Function tbClientMihaLevels_Single(Id As Nullable(Of Integer)) As tbClientMihaLevel
        ' The cast target names ApplicationData, DetailsClass and tbClientMihaLevel. The result
        ' type of the invocation must match exactly, because DirectCast accepts no conversion
        ' between generic instantiations.
        Return DirectCast(MyBase.Details.Methods.tbClientMihaLevels_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbClientMihaLevel. It returns whatever Execute returns, with
    ''' no extra handling of an Id that has no value.
    ''' </summary>
    Public Function tbClientMihaLevels_SingleOrDefault(Id As Nullable(Of Integer)) As tbClientMihaLevel
        ' This function and its Single partner differ only in the MethodSet property they read.
        ' The argument array and cast are identical.
        Return DirectCast(MyBase.Details.Methods.tbClientMihaLevels_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbClientObjective by Id, using the method stored under
    ''' MethodSetProperties.tbClientObjectives_Single.
    ''' </summary>
    Public Function tbClientObjectives_Single(Id As Nullable(Of Integer)) As tbClientObjective
        ' Execute is called directly on the cast invocation. Any exception raised while running
        ' the query therefore reaches the caller of this function unchanged.
        Return DirectCast(MyBase.Details.Methods.tbClientObjectives_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbClientObjective. It follows the same create, cast and
    ''' execute sequence.
    ''' </summary>
    Public Function tbClientObjectives_SingleOrDefault(Id As Nullable(Of Integer)) As tbClientObjective
        ' The Id is passed as an Object element, so the invocation receives either a boxed Integer
        ' or Nothing and never a Nullable wrapper.
        Return DirectCast(MyBase.Details.Methods.tbClientObjectives_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbClientPayment by Id through tbClientPayments_Single.
    ''' </summary>
    Public Function tbClientPayments_Single(Id As Nullable(Of Integer)) As tbClientPayment
        ' The order is fixed: the method object is read from Details.Methods, an invocation is
        ' created from the argument array, the invocation is cast, and only then does Execute run
        ' the query.
        Return DirectCast(MyBase.Details.Methods.tbClientPayments_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbClientPayment. It is kept in step with its Single partner
    ''' and the tbClientPayments set.
    ''' </summary>
    Public Function tbClientPayments_SingleOrDefault(Id As Nullable(Of Integer)) As tbClientPayment
        ' Like every lookup here, it relies on MyBase.Details rather than any field of
        ' ApplicationData, so it reads only the details state the base provides.
        Return DirectCast(MyBase.Details.Methods.tbClientPayments_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbFitnessEvaluation by Id via tbFitnessEvaluations_Single.
    ''' </summary>
    Public Function tbFitnessEvaluations_Single(Id As Nullable(Of Integer)) As tbFitnessEvaluation
        ' Returns the Execute result as a tbFitnessEvaluation. No conversion occurs after the
        ' DirectCast, because the invocation's result type already is that entity type.
        Return DirectCast(MyBase.Details.Methods.tbFitnessEvaluations_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbFitnessEvaluation. It reaches storage through
    ''' _tbFitnessEvaluations_SingleOrDefault by way of its entry and stub.
    ''' </summary>
    Public Function tbFitnessEvaluations_SingleOrDefault(Id As Nullable(Of Integer)) As tbFitnessEvaluation
        ' Only the method property name and the entity type argument distinguish this line from
        ' the other SingleOrDefault lookups.
        Return DirectCast(MyBase.Details.Methods.tbFitnessEvaluations_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbMediaChannel by Id via tbMediaChannels_Single.
    ''' </summary>
    Public Function tbMediaChannels_Single(Id As Nullable(Of Integer)) As tbMediaChannel
        ' CreateInvocation receives the argument array that carries the Id. The method object is
        ' the one the MethodSet accessor looked up by its shared entry.
        Return DirectCast(MyBase.Details.Methods.tbMediaChannels_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbMediaChannel.
    ''' </summary>
    Public Function tbMediaChannels_SingleOrDefault(Id As Nullable(Of Integer)) As tbMediaChannel
        ' A mismatch between this line's entity type and the MethodSet property's declared type
        ' would fail at runtime in DirectCast rather than at compile time, because
        ' CreateInvocation's result is cast, not converted.
        Return DirectCast(MyBase.Details.Methods.tbMediaChannels_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel)).Execute()
    End Function

    ''' <summary>
    ''' Fetches one tbSaleService by Id via tbSaleServices_Single. This is the last Single lookup,
    ''' matching the last entity set.
    ''' </summary>
    Public Function tbSaleServices_Single(Id As Nullable(Of Integer)) As tbSaleService
        ' This follows the same path as every other lookup: it goes through Details.Methods, then
        ' CreateInvocation, then a cast, then Execute.
        Return DirectCast(MyBase.Details.Methods.tbSaleServices_Single.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService)).Execute()
    End Function

    ''' <summary>
    ''' The SingleOrDefault variant for tbSaleService, and the last of sixteen lookup functions, two
    ''' per set.
    ''' </summary>
    Public Function tbSaleServices_SingleOrDefault(Id As Nullable(Of Integer)) As tbSaleService
        ' Reads tbSaleServices_SingleOrDefault from MethodSet, which in turn reads
        ' MethodSetProperties.tbSaleServices_SingleOrDefault through GetItem.
        Return DirectCast(MyBase.Details.Methods.tbSaleServices_SingleOrDefault.CreateInvocation(New Object() {Id}), Microsoft.LightSwitch.Details.Framework.Base.MethodInvocation(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService)).Execute()
    End Function

    ''' <summary>
    ''' Holds the per-instance storage for every set and lookup, and exposes typed MethodSet and
    ''' PropertySet views over it. The class is NotInheritable and supplies itself, PropertySet and
    ''' MethodSet as type arguments to DataServiceDetails.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode>
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceDetails(Of ApplicationData, ApplicationData.DetailsClass, ApplicationData.DetailsClass.PropertySet, ApplicationData.DetailsClass.MethodSet)

        ''' <summary>
        ''' Storage for the Schedules set. Only _Schedules_Stub reads it, handing it to a framework
        ''' callback. DebuggerBrowsable Never keeps this field and its siblings out of debugger
        ''' variable windows.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data
        ''' <summary>
        ''' Storage behind the tbClient set, whose element type is tbClientItem. Only _tbClient_Stub
        ''' reads it.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClient As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data
        ''' <summary>
        ''' Storage behind tbClientMihaLevels, passed out by _tbClientMihaLevels_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientMihaLevels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data
        ''' <summary>
        ''' Storage behind tbClientObjectives, passed out by _tbClientObjectives_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientObjectives As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data
        ''' <summary>
        ''' Storage behind tbClientPayments, passed out by _tbClientPayments_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientPayments As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data
        ''' <summary>
        ''' Storage behind tbFitnessEvaluations, passed out by _tbFitnessEvaluations_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbFitnessEvaluations As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data
        ''' <summary>
        ''' Storage behind tbMediaChannels, passed out by _tbMediaChannels_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbMediaChannels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data
        ''' <summary>
        ''' The last of the eight set storage fields, reached through _tbSaleServices_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbSaleServices As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data
        ''' <summary>
        ''' This is the first of sixteen fields holding state for the query methods, two per entity
        ''' set. Each is read only by the stub of the same name in MethodSetProperties, and its type
        ''' is CreateScalarQueryMethod.Data rather than the set property's Data.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data
        ''' <summary>
        ''' Kept separate from _Schedules_Single even though both use the Schedule entity. Each
        ''' query method has its own storage slot.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data
        ''' <summary>
        ''' State for tbClient_Single. Its type argument is tbClientItem, so it matches the set's
        ''' element type rather than the set's name.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClient_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClient_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data
        ''' <summary>
        ''' State for tbClientMihaLevels_Single. Its SingleOrDefault partner follows as the next
        ''' field.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientMihaLevels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientMihaLevels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data
        ''' <summary>
        ''' State for tbClientObjectives_Single, reached by _tbClientObjectives_Single_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientObjectives_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientObjectives_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data
        ''' <summary>
        ''' State for tbClientPayments_Single, reached by _tbClientPayments_Single_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientPayments_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientPayments_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data
        ''' <summary>
        ''' State for tbFitnessEvaluations_Single, reached by _tbFitnessEvaluations_Single_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbFitnessEvaluations_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbFitnessEvaluations_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data
        ''' <summary>
        ''' State for tbMediaChannels_Single, reached by _tbMediaChannels_Single_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbMediaChannels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbMediaChannels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data
        ''' <summary>
        ''' State for tbSaleServices_Single. The field after it is the last storage field in the
        ''' class.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbSaleServices_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbSaleServices_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data

        ''' <summary>
        ''' Runs once, before DetailsClass is first used. Reading one shared field from
        ''' MethodSetProperties and one from PropertySetProperties makes the runtime initialize each
        ''' of those classes, which constructs all their Entry fields in declaration order. The two
        ''' locals are never read again; the reads themselves are what matter.
        ''' </summary>
        Shared Sub New()
            ' Any field of MethodSetProperties would trigger its initialization. Touching
            ' Schedules_Single brings all sixteen method entries, and the delegates inside them,
            ' into being.
            Dim methodEntry As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry = ApplicationData.DetailsClass.MethodSetProperties.Schedules_Single
            ' Touching PropertySetProperties.Schedules does the same for the eight set entries, so
            ' both entry classes are ready before any DetailsClass instance exists.
            Dim propertyEntry As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry = ApplicationData.DetailsClass.PropertySetProperties.Schedules
        End Sub

        ''' <summary>
        ''' The instance constructor does nothing. Every storage field starts at its type's default
        ''' value until the framework works with it through the stubs.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows hides the base Methods member by name and returns MyBase.Methods as MethodSet.
        ''' This lets the ApplicationData lookups reach named query methods without a cast. Under
        ''' Option Strict, the Return compiles only because the base value converts to MethodSet
        ''' without narrowing.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As ApplicationData.DetailsClass.MethodSet
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Works like Methods but for the set properties, returning the base Properties as the
        ''' concrete PropertySet so each set's DataServiceEntitySetProperty is reachable by name.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As ApplicationData.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' A typed view over the query methods. Each property asks the base set for the item stored
        ''' under its shared entry with GetItem, then narrows it to the concrete
        ''' CreateScalarQueryMethod type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class MethodSet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServiceMethodSet(Of ApplicationData, ApplicationData.DetailsClass)

            ''' <summary>
            ''' The constructor has no body and keeps no state. The items come from the base
            ''' DataServiceMethodSet through GetItem.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Returns the method object behind ApplicationData.Schedules_Single, which is where
            ''' that function gets the object it calls CreateInvocation on.
            ''' </summary>
            Public ReadOnly Property Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule)
                Get
                    ' TryCast returns Nothing instead of throwing when GetItem yields Nothing or
                    ' some other type. The failure would then appear in the caller, not here.
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Schedules_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule))
                End Get
            End Property

            ''' <summary>
            ''' Returns the method object for Schedules_SingleOrDefault. It shares the Schedule type
            ''' argument with the property above but uses a different entry.
            ''' </summary>
            Public ReadOnly Property Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.Schedules_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule))
                End Get
            End Property

            ''' <summary>
            ''' The tbClient_Single method object. Its element type is tbClientItem, so the TryCast
            ''' target must use tbClientItem as well.
            ''' </summary>
            Public ReadOnly Property tbClient_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClient_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem))
                End Get
            End Property

            ''' <summary>
            ''' The tbClient_SingleOrDefault method object, looked up by its own shared entry.
            ''' </summary>
            Public ReadOnly Property tbClient_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClient_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientMihaLevels_Single method object. The entry passed to GetItem carries the
            ''' name "tbClientMihaLevels_Single".
            ''' </summary>
            Public ReadOnly Property tbClientMihaLevels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientMihaLevels_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientMihaLevels_SingleOrDefault method object, with the same lookup and
            ''' TryCast pattern.
            ''' </summary>
            Public ReadOnly Property tbClientMihaLevels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientMihaLevels_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientObjectives_Single method object, used by
            ''' ApplicationData.tbClientObjectives_Single.
            ''' </summary>
            Public ReadOnly Property tbClientObjectives_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientObjectives_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientObjectives_SingleOrDefault method object.
            ''' </summary>
            Public ReadOnly Property tbClientObjectives_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientObjectives_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientPayments_Single method object.
            ''' </summary>
            Public ReadOnly Property tbClientPayments_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientPayments_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment))
                End Get
            End Property

            ''' <summary>
            ''' The tbClientPayments_SingleOrDefault method object.
            ''' </summary>
            Public ReadOnly Property tbClientPayments_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbClientPayments_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment))
                End Get
            End Property

            ''' <summary>
            ''' The tbFitnessEvaluations_Single method object.
            ''' </summary>
            Public ReadOnly Property tbFitnessEvaluations_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbFitnessEvaluations_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation))
                End Get
            End Property

            ''' <summary>
            ''' The tbFitnessEvaluations_SingleOrDefault method object.
            ''' </summary>
            Public ReadOnly Property tbFitnessEvaluations_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbFitnessEvaluations_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation))
                End Get
            End Property

            ''' <summary>
            ''' The tbMediaChannels_Single method object.
            ''' </summary>
            Public ReadOnly Property tbMediaChannels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbMediaChannels_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel))
                End Get
            End Property

            ''' <summary>
            ''' The tbMediaChannels_SingleOrDefault method object.
            ''' </summary>
            Public ReadOnly Property tbMediaChannels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbMediaChannels_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel))
                End Get
            End Property

            ''' <summary>
            ''' The tbSaleServices_Single method object.
            ''' </summary>
            Public ReadOnly Property tbSaleServices_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbSaleServices_Single), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService))
                End Get
            End Property

            ''' <summary>
            ''' The tbSaleServices_SingleOrDefault method object, the last of the sixteen accessors.
            ''' Each one corresponds to one ApplicationData lookup function.
            ''' </summary>
            Public ReadOnly Property tbSaleServices_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.MethodSetProperties.tbSaleServices_SingleOrDefault), Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' A typed view over the eight set properties, built the same way as MethodSet. Each
        ''' accessor reads the item stored under its PropertySetProperties entry and narrows it with
        ''' TryCast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCode>
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.DataServicePropertySet(Of ApplicationData, ApplicationData.DetailsClass)

            Public Sub New()
            End Sub

            ''' <summary>
            ''' Returns the Schedules DataServiceEntitySetProperty, the framework object tied to the
            ''' same entry that ApplicationData.Schedules passes to GetValue.
            ''' </summary>
            Public ReadOnly Property Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule)
                Get
                    ' A Nothing result from TryCast is returned as is. A caller that dereferences
                    ' it without checking would get a NullReferenceException.
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.Schedules), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for the tbClient set, typed with tbClientItem.
            ''' </summary>
            Public ReadOnly Property tbClient As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbClient), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbClientMihaLevels.
            ''' </summary>
            Public ReadOnly Property tbClientMihaLevels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbClientMihaLevels), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbClientObjectives.
            ''' </summary>
            Public ReadOnly Property tbClientObjectives As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbClientObjectives), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbClientPayments.
            ''' </summary>
            Public ReadOnly Property tbClientPayments As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbClientPayments), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbFitnessEvaluations.
            ''' </summary>
            Public ReadOnly Property tbFitnessEvaluations As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbFitnessEvaluations), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbMediaChannels.
            ''' </summary>
            Public ReadOnly Property tbMediaChannels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbMediaChannels), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel))
                End Get
            End Property

            ''' <summary>
            ''' Returns the property object for tbSaleServices, the last of the eight.
            ''' </summary>
            Public ReadOnly Property tbSaleServices As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService)
                Get
                    Return TryCast(MyBase.GetItem(ApplicationData.DetailsClass.PropertySetProperties.tbSaleServices), Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' This class is Friend, so only this assembly can reach the shared method entries. Each
        ''' Entry couples a name string with a DetailsStub delegate that wraps one private stub
        ''' below. That gives the framework a typed route to the matching storage field in any
        ''' DetailsClass instance.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCode>
        Friend Class MethodSetProperties

            ''' <summary>
            ''' The name string is the member name, Schedules_Single. The AddressOf target must fit
            ''' the DetailsStub signature, taking the callback, the DetailsClass and an Object, or
            ''' this line would not compile.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry("Schedules_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data)(AddressOf _Schedules_Single_Stub))
            ''' <summary>
            ''' Entry for Schedules_SingleOrDefault. Its stub is distinct from the Single one, so
            ''' the two methods never share storage.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry("Schedules_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data)(AddressOf _Schedules_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry named "tbClient_Single", typed with tbClientItem to match _tbClient_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClient_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry("tbClient_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data)(AddressOf _tbClient_Single_Stub))
            ''' <summary>
            ''' Entry named "tbClient_SingleOrDefault", wrapping _tbClient_SingleOrDefault_Stub.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClient_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry("tbClient_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data)(AddressOf _tbClient_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbClientMihaLevels_Single, wrapping its stub.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientMihaLevels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry("tbClientMihaLevels_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data)(AddressOf _tbClientMihaLevels_Single_Stub))
            ''' <summary>
            ''' Entry for tbClientMihaLevels_SingleOrDefault.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientMihaLevels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry("tbClientMihaLevels_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data)(AddressOf _tbClientMihaLevels_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbClientObjectives_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientObjectives_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry("tbClientObjectives_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data)(AddressOf _tbClientObjectives_Single_Stub))
            ''' <summary>
            ''' Entry for tbClientObjectives_SingleOrDefault.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientObjectives_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry("tbClientObjectives_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data)(AddressOf _tbClientObjectives_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbClientPayments_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientPayments_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry("tbClientPayments_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data)(AddressOf _tbClientPayments_Single_Stub))
            ''' <summary>
            ''' Entry for tbClientPayments_SingleOrDefault.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientPayments_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry("tbClientPayments_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data)(AddressOf _tbClientPayments_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbFitnessEvaluations_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbFitnessEvaluations_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry("tbFitnessEvaluations_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data)(AddressOf _tbFitnessEvaluations_Single_Stub))
            ''' <summary>
            ''' Entry for tbFitnessEvaluations_SingleOrDefault.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbFitnessEvaluations_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry("tbFitnessEvaluations_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data)(AddressOf _tbFitnessEvaluations_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbMediaChannels_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbMediaChannels_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry("tbMediaChannels_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data)(AddressOf _tbMediaChannels_Single_Stub))
            ''' <summary>
            ''' Entry for tbMediaChannels_SingleOrDefault.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbMediaChannels_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry("tbMediaChannels_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data)(AddressOf _tbMediaChannels_SingleOrDefault_Stub))
            ''' <summary>
            ''' Entry for tbSaleServices_Single.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbSaleServices_Single As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry("tbSaleServices_Single", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data)(AddressOf _tbSaleServices_Single_Stub))
            ''' <summary>
            ''' The last method entry. Because shared fields initialize in declaration order, it is
            ''' built after the fifteen above it once DetailsClass's shared constructor touches this
            ''' class.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbSaleServices_SingleOrDefault As Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry = New Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry("tbSaleServices_SingleOrDefault", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data)(AddressOf _tbSaleServices_SingleOrDefault_Stub))

            ''' <summary>
            ''' Instances carry no state, since every member is shared. No code shown here creates
            ''' one.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Receives the framework's callback, a DetailsClass instance and an Object, and passes
            ''' all three back to the callback with d._Schedules_Single placed between them. A
            ''' nested class may read its containing class's private fields, which is why the stubs
            ''' live here.
            ''' </summary>
            Private Shared Sub _Schedules_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' The Object argument sf is passed through untouched. The stub neither inspects
                ' nor replaces it.
                c.Invoke(d, d._Schedules_Single, sf)
            End Sub

            Private Shared Sub _Schedules_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._Schedules_SingleOrDefault for the same pattern.
                c.Invoke(d, d._Schedules_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbClient_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClient_Single, whose Data type is built on tbClientItem.
                c.Invoke(d, d._tbClient_Single, sf)
            End Sub

            Private Shared Sub _tbClient_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClient_SingleOrDefault.
                c.Invoke(d, d._tbClient_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbClientMihaLevels_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientMihaLevels_Single.
                c.Invoke(d, d._tbClientMihaLevels_Single, sf)
            End Sub

            Private Shared Sub _tbClientMihaLevels_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientMihaLevels_SingleOrDefault.
                c.Invoke(d, d._tbClientMihaLevels_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbClientObjectives_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientObjectives_Single.
                c.Invoke(d, d._tbClientObjectives_Single, sf)
            End Sub

            Private Shared Sub _tbClientObjectives_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientObjectives_SingleOrDefault.
                c.Invoke(d, d._tbClientObjectives_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbClientPayments_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientPayments_Single.
                c.Invoke(d, d._tbClientPayments_Single, sf)
            End Sub

            Private Shared Sub _tbClientPayments_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbClientPayments_SingleOrDefault.
                c.Invoke(d, d._tbClientPayments_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbFitnessEvaluations_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbFitnessEvaluations_Single.
                c.Invoke(d, d._tbFitnessEvaluations_Single, sf)
            End Sub

            Private Shared Sub _tbFitnessEvaluations_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbFitnessEvaluations_SingleOrDefault.
                c.Invoke(d, d._tbFitnessEvaluations_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbMediaChannels_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbMediaChannels_Single.
                c.Invoke(d, d._tbMediaChannels_Single, sf)
            End Sub

            Private Shared Sub _tbMediaChannels_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbMediaChannels_SingleOrDefault.
                c.Invoke(d, d._tbMediaChannels_SingleOrDefault, sf)
            End Sub

            Private Shared Sub _tbSaleServices_Single_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbSaleServices_Single.
                c.Invoke(d, d._tbSaleServices_Single, sf)
            End Sub

            Private Shared Sub _tbSaleServices_SingleOrDefault_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.CreateScalarQueryMethod(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Supplies d._tbSaleServices_SingleOrDefault. Each of the sixteen method stubs
                ' reads exactly one storage field, and no field is read by two stubs.
                c.Invoke(d, d._tbSaleServices_SingleOrDefault, sf)
            End Sub

        End Class

        ''' <summary>
        ''' The counterpart of MethodSetProperties for the eight entity sets. It is Friend and
        ''' shared-only, and each Entry pairs a set name with a stub over the
        ''' DataServiceEntitySetProperty storage field.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
        <System.Diagnostics.DebuggerNonUserCode>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' Entry named "Schedules". This is the key ApplicationData.Schedules passes to
            ''' GetValue and PropertySet.Schedules passes to GetItem, so one entry serves both
            ''' paths.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Schedules As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Entry("Schedules", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data)(AddressOf _Schedules_Stub))
            ''' <summary>
            ''' Entry named "tbClient" for tbClientItem entities. Its string has no plural s,
            ''' matching the property's name.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClient As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Entry("tbClient", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data)(AddressOf _tbClient_Stub))
            ''' <summary>
            ''' Entry for the tbClientMihaLevels set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientMihaLevels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Entry("tbClientMihaLevels", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data)(AddressOf _tbClientMihaLevels_Stub))
            ''' <summary>
            ''' Entry for the tbClientObjectives set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientObjectives As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Entry("tbClientObjectives", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data)(AddressOf _tbClientObjectives_Stub))
            ''' <summary>
            ''' Entry for the tbClientPayments set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientPayments As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Entry("tbClientPayments", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data)(AddressOf _tbClientPayments_Stub))
            ''' <summary>
            ''' Entry for the tbFitnessEvaluations set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbFitnessEvaluations As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Entry("tbFitnessEvaluations", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data)(AddressOf _tbFitnessEvaluations_Stub))
            ''' <summary>
            ''' Entry for the tbMediaChannels set.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbMediaChannels As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Entry("tbMediaChannels", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data)(AddressOf _tbMediaChannels_Stub))
            ''' <summary>
            ''' Entry for the tbSaleServices set, the last field initialized in this class.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbSaleServices As Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry = New Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Entry("tbSaleServices", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data)(AddressOf _tbSaleServices_Stub))

            ''' <summary>
            ''' The constructor is empty and holds no instance state. Every member used is shared.
            ''' </summary>
            Public Sub New()
            End Sub

            ''' <summary>
            ''' Hands d._Schedules to the callback along with d and sf, giving the framework the
            ''' Schedules set's storage without exposing the private field.
            ''' </summary>
            Private Shared Sub _Schedules_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, Schedule).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' The call order of arguments, details then field then sf, is the same in every
                ' stub in both entry classes.
                c.Invoke(d, d._Schedules, sf)
            End Sub

            Private Shared Sub _tbClient_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientItem).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbClient, the storage typed with tbClientItem.
                c.Invoke(d, d._tbClient, sf)
            End Sub

            Private Shared Sub _tbClientMihaLevels_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientMihaLevel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbClientMihaLevels.
                c.Invoke(d, d._tbClientMihaLevels, sf)
            End Sub

            Private Shared Sub _tbClientObjectives_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientObjective).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbClientObjectives.
                c.Invoke(d, d._tbClientObjectives, sf)
            End Sub

            Private Shared Sub _tbClientPayments_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbClientPayment).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbClientPayments.
                c.Invoke(d, d._tbClientPayments, sf)
            End Sub

            Private Shared Sub _tbFitnessEvaluations_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbFitnessEvaluation).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbFitnessEvaluations.
                c.Invoke(d, d._tbFitnessEvaluations, sf)
            End Sub

            Private Shared Sub _tbMediaChannels_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbMediaChannel).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbMediaChannels.
                c.Invoke(d, d._tbMediaChannels, sf)
            End Sub

            Private Shared Sub _tbSaleServices_Stub(c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of ApplicationData.DetailsClass, Microsoft.LightSwitch.Details.Framework.DataServiceEntitySetProperty(Of ApplicationData, ApplicationData.DetailsClass, tbSaleService).Data), d As ApplicationData.DetailsClass, sf As Object)
                ' Hands over d._tbSaleServices. Each of the eight set stubs reads exactly one
                ' storage field, matching one entry above.
                c.Invoke(d, d._tbSaleServices, sf)
            End Sub

        End Class

    End Class

End Class
