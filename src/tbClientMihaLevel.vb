Option Infer Off

Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Base
Imports Microsoft.LightSwitch.Details.Framework.Base
Imports Microsoft.VisualBasic.CompilerServices
Imports System
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations


''' <summary>
''' Sealed entity class. Passing itself and DetailsClass as the two type arguments of EntityObject
''' gives the base class the exact entity and details types it works with. The class declares no
''' value fields of its own; every stored value lives in the DetailsClass instance that Initialize
''' attaches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
Public NotInheritable Class tbClientMihaLevel
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass)
    
    #Region "Constructors"
    
    ''' <summary>
    ''' Parameterless constructor. It delegates to the entity-set constructor with Nothing, so an
    ''' instance made this way runs the same two steps, base construction and then Initialize, just
    ''' with no entity set handed to the base.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        ' In VB a call to another constructor must be the first statement. Routing through
        ' New(entitySet) keeps the setup sequence in one place, so a change to it only has to be
        ' made once.
        Me.New(Nothing)
    End Sub
    
    ''' <summary>
    ''' Main constructor. __tbClientMihaLevel_CreateNew in DetailsClass calls it with the set it is
    ''' given, so entities made through the type-level entry reach the base with that set.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientMihaLevel))
        ' The base EntityObject constructor runs first and receives the set. VB requires
        ' MyBase.New to be the first statement, so nothing can run before it.
        MyBase.New(entitySet)
        ' Initialize runs only after the base object exists and is given Me. Every property
        ' accessor below passes Me to this same EntityDetails type, so this call has to complete
        ' before any property is read or set. Moving work above it would run that work before the
        ' details object is attached.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).Initialize(Me)
    End Sub
    
    #End Region
    
    #Region "Workspace Accessors"
    
    ''' <summary>
    ''' Typed handle on the running application. It returns the current application as
    ''' IApplication(Of DataWorkspace), and that type argument carries this program's DataWorkspace
    ''' type to callers. The CA1811 suppression stops code analysis from flagging private members it
    ''' finds no callers for.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property Application As Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            ' Application.Current is read on every access and never stored, so the property always
            ' reflects whichever application instance is current at that moment.
            Return LightSwitchApplication.Application.Current
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the DataWorkspace that owns this entity's entity set. It is reached through the
    ''' chain of Details objects, not through the Application property above.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private ReadOnly Property DataWorkspace As DataWorkspace
        Get
            ' This walks from the entity's details to its entity set, then to the set's
            ' details, its data service and finally that service's data workspace. The CType
            ' throws InvalidCastException if that workspace is not a DataWorkspace.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property
    
    #End Region
    
    #Region "Properties"
    
    ''' <summary>
    ''' Integer key property. Neither accessor keeps a value here. Both pass Me and the shared
    ''' PropertySetProperties.Id entry to the EntityDetails helpers, and the entry's stub leads the
    ''' helpers to the _Id field of this entity's details object. DebuggerNonUserCode makes the
    ''' debugger treat these accessors as non-user code and step over them.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Id As Integer
        Get
            ' The type argument Integer matches the EntityStorageProperty(Of ..., Integer) entry
            ' passed with it. The entry, not the property name, selects which storage is read.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Integer)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Id)
        End Get
        Set
            ' The setter forwards value unchanged. The Id entry's callbacks are where a change
            ' could be checked or reacted to. For Id, ComputeIsReadOnly returns False, and
            ' Validate and OnValueChanged have empty bodies.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Integer)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as Short, a 16-bit signed value from -32768 to 32767. Calling code that assigns an
    ''' Integer converts it first: 120 fits, while 40000 makes the conversion throw
    ''' OverflowException before this setter is entered.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Legs As Short
        Get
            ' The result type is Short, a value type, so the getter never returns Nothing. Use
            ' Channel9 or Channel10 where "no value" has to be expressed.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Legs)
        End Get
        Set
            ' No range check happens here beyond the Short type itself, and the Legs Validate
            ' callback adds no results. Any Short value from -32768 to 32767, including 0 and
            ' negatives, is passed on.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Legs, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as Legs, keyed by the Glutes entry and backed by the _Glutes field of the
    ''' details object.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Glutes As Short
        Get
            ' Setting Glutes to 3 and then reading it uses the same Glutes entry for both calls,
            ' so both reach the same _Glutes field and 3 comes back.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Glutes)
        End Get
        Set
            ' Writes through the Glutes entry only. No other property is touched, because each
            ' entry has its own stub and its own Data field.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Glutes, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the LowBack entry. Its range and conversion rules are the same as
    ''' Legs.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property LowBack As Short
        Get
            ' GetValue(Of Short) with the LowBack entry. Passing another property's entry here
            ' would silently read that property's field instead.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.LowBack)
        End Get
        Set
            ' Each setter must pass its own entry. Copying this line for a new property without
            ' changing PropertySetProperties.LowBack would write into LowBack.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.LowBack, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the Trapezium entry and backed by _Trapezium. It is not nullable, so
    ''' it always holds a number.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Trapezium As Short
        Get
            ' Reads the Trapezium value through the shared entry. The getter keeps no cached copy,
            ' so a read right after a set sees the new value.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Trapezium)
        End Get
        Set
            ' The value is passed as a Short. A caller that holds a Nullable(Of Short) has to
            ' supply an actual value, because Nothing cannot be stored in this property.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Trapezium, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the Dorsal entry. Its accessors differ from the others only in the
    ''' entry they pass.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Dorsal As Short
        Get
            ' Reads from the _Dorsal field of this entity's details object through the Dorsal
            ' entry's stub.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Dorsal)
        End Get
        Set
            ' Writes through the Dorsal entry. The Dorsal OnValueChanged callback has an empty
            ' body, so nothing extra happens after a change.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Dorsal, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the Abdominal entry and backed by _Abdominal.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Abdominal As Short
        Get
            ' The getter returns the stored Short. A value that has never been set reads back as
            ' whatever the storage holds; it cannot be Nothing, because of the Short type.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Abdominal)
        End Get
        Set
            ' Writes through the Abdominal entry. The Abdominal Validate callback adds nothing, so
            ' values such as -5 or 0 are accepted here.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Abdominal, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the Chest entry and backed by _Chest.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Chest As Short
        Get
            ' GetValue(Of Short) with the Chest entry, matching the Short type argument in that
            ' entry's declaration.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Chest)
        End Get
        Set
            ' The setter goes through SetValue(Of Short) with the Chest entry. The type argument
            ' and the entry's value type are both Short.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Chest, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Short property keyed by the Arms entry. It is the last of the eight non-nullable Short
    ''' properties, Legs through Arms.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Arms As Short
        Get
            ' Reads through the Arms entry into the _Arms field.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Arms)
        End Get
        Set
            ' Writes through the Arms entry. As with the other Short properties, the value's range
            ' is limited only by the Short type.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Short)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Arms, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Short. Unlike the eight Short properties above, it can hold no value. When it is
    ''' Nothing, HasValue is False, and reading .Value then throws InvalidOperationException.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Channel9 As System.Nullable(Of Short)
        Get
            ' Returns Nothing when no value is stored. In VB, Channel9 = 5 then evaluates to
            ' Nothing, not False, and an If treats that as False.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Channel9)
        End Get
        Set
            ' Assigning Nothing clears the value. Assigning a Short such as 7 stores a Nullable
            ' with HasValue True and Value 7.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Channel9, value)
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Short keyed by the Channel10 entry and backed by _Channel10. It follows the same
    ''' rules as Channel9.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property Channel10 As System.Nullable(Of Short)
        Get
            ' Reads a Nullable(Of Short). Callers should check HasValue or use GetValueOrDefault,
            ' which returns 0 when it is empty.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Channel10)
        End Get
        Set
            ' Writes through the Channel10 entry. Nothing and numbers alike are forwarded without
            ' checks.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Channel10, value)
        End Set
    End Property
    
    '''<Summary>User name that created entity</Summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CreatedBy As String
        Get
            ' There is no setter, which matches the ReadOnly CreatedBy on IImplementation and the
            ' Nothing passed as the set callback in the CreatedBy entry. Nothing in this class
            ' writes it. CreatedByInfo reads this value on each access.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of String)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property
    
    '''<Summary>Information about the user name that created entity</Summary>
    Public ReadOnly Property CreatedByInfo() As Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' The factory is looked up again on every read and is never cached.
            ' The person is resolved from the stored CreatedBy name on every read. If
            ' CreatedBy changes, the next read gives the new person.
            Return LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.CreatedBy)
        End Get
    End Property
    
    '''<Summary>Date and time when entity was created</Summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Created As System.Nullable(Of System.DateTimeOffset)
        Get
            ' Nullable DateTimeOffset, so Nothing means no creation time is stored. A stored value
            ' keeps its offset: 10:00 +02:00 and 08:00 +00:00 compare equal as instants but print
            ' differently.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of System.Nullable(Of System.DateTimeOffset))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property
    
    '''<Summary>User name that modified entity</Summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ModifiedBy As String
        Get
            ' Read-only string with no setter, matching the ReadOnly ModifiedBy on
            ' IImplementation. ModifiedByInfo resolves a person from this value on every read.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of String)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property
    
    '''<Summary>Information about the user name that modified entity</Summary>
    Public ReadOnly Property ModifiedByInfo() As Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Like CreatedByInfo, this looks the factory up again on each read.
            ' ModifiedBy is resolved on every read, so the result follows the current stored
            ' name, not the name at load time.
            Return LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.ModifiedBy)
        End Get
    End Property
    
    '''<Summary>Date and time when entity was last modified</Summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property Modified As System.Nullable(Of System.DateTimeOffset)
        Get
            ' Nullable DateTimeOffset read through the Modified entry. Nothing means no
            ' modification time is stored.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of System.Nullable(Of System.DateTimeOffset))(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property
    
    '''<Summary>Changes when entity is modified</Summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    <EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Property RowVersion As Byte()
        Get
            ' Byte array, so the getter can return Nothing, and an empty array is a different
            ' value from Nothing. EditorBrowsable Advanced hides the property from default
            ' IntelliSense listings without changing what code may call.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of Byte())(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set
            ' Unlike the four audit properties above, RowVersion has a setter, and its entry
            ' passes a real SetImplementationValue callback.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of Byte())(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property
    
    <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Property tbClientItem As tbClientItem
        Get
            ' The value is another entity, not a key number. The return type is a class, so it can
            ' be Nothing. The entry used here is an EntityReferenceProperty entry, not a storage
            ' entry.
            Return Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).GetValue(Of tbClientItem)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.tbClientItem)
        End Get
        Set
            ' Uses the same SetValue helper as the stored properties. The entry it passes, though,
            ' carries the reference callbacks defined in PropertySetProperties, including Refresh
            ' and a typed get.
            Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).SetValue(Of tbClientItem)(Me, tbClientMihaLevel.DetailsClass.PropertySetProperties.tbClientItem, value)
        End Set
    End Property
    
    #End Region 'Properties
    
    #Region "tbClientMihaLevel Details Class"
    
    ''' <summary>
    ''' Per-entity companion object that holds one Data field per property. Its six type arguments
    ''' tie together the entity, this class, IImplementation, PropertySet, and the entity-specific
    ''' command and method sets. EditorBrowsable Never keeps it out of IntelliSense.
    ''' </summary>
    <EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientMihaLevel.DetailsClass.IImplementation, tbClientMihaLevel.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass))
        
        ''' <summary>
        ''' Type-level entry. Being Shared ReadOnly, it can be assigned only in the shared
        ''' constructor below and is then used for every instance. DebuggerBrowsable Never hides it
        ''' from debugger variable windows.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private Shared ReadOnly __tbClientMihaLevelEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).Entry
        
        ''' <summary>
        ''' Storage for Id on this one entity. Each Data field here is private. The shared entries
        ''' reach it only through the matching _X_Stub method in PropertySetProperties, which can
        ''' see private members because that class is nested inside this one.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Data
        
        ''' <summary>
        ''' Per-instance storage for Legs, typed to Short by the EntityStorageProperty type
        ''' argument. It is reached only by _Legs_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Legs As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Glutes, reached by _Glutes_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Glutes As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for LowBack, reached by _LowBack_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _LowBack As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Trapezium, reached by _Trapezium_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Trapezium As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Dorsal, reached by _Dorsal_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Dorsal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Abdominal, reached by _Abdominal_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Abdominal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Chest, reached by _Chest_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Chest As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage for Arms, reached by _Arms_Stub. It is the last of the Short-typed fields.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Arms As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data
        
        ''' <summary>
        ''' Storage typed to Nullable(Of Short), so it can represent the absence of a Channel9
        ''' value.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Channel9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data
        
        ''' <summary>
        ''' Nullable Short storage for Channel10, reached by _Channel10_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Channel10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data
        
        ''' <summary>
        ''' String storage for CreatedBy. Its entry has no set callback, yet the field itself exists
        ''' like any other.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _CreatedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data
        
        ''' <summary>
        ''' Nullable DateTimeOffset storage for Created.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Created As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data
        
        ''' <summary>
        ''' String storage for ModifiedBy, reached by _ModifiedBy_Stub.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _ModifiedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data
        
        ''' <summary>
        ''' Nullable DateTimeOffset storage for Modified.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _Modified As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data
        
        ''' <summary>
        ''' Byte() storage for RowVersion. The field's type argument is an array type, so it can
        ''' hold Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()).Data
        
        ''' <summary>
        ''' Reference storage. This field is an EntityReferenceProperty Data, not an
        ''' EntityStorageProperty Data. Besides going through _tbClientItem_Stub, it is passed
        ''' directly to the helper calls in _tbClientItem_GetImplementationValue,
        ''' _SetImplementationValue and _Refresh.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
        Private _tbClientItem As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem).Data
        
        ''' <summary>
        ''' Runs once, before the first use of DetailsClass. Building the entry in the shared
        ''' constructor means it exists before any instance member can need it.
        ''' </summary>
        Shared Sub New()
            ' The three AddressOf targets are private shared members of this class, and the entry
            ' keeps delegates to them. Renaming or removing one makes this line fail to compile,
            ' and changing a signature must still fit the Entry constructor.
            __tbClientMihaLevelEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass).Entry(AddressOf __tbClientMihaLevel_CreateNew, AddressOf __tbClientMihaLevel_Created, AddressOf __tbClientMihaLevel_AllowSaveWithErrors)
            ' Reading PropertySetProperties.Id makes PropertySetProperties run its shared
            ' initializers. That means every property entry exists before the first instance is
            ' built. Keep the read even though the local is never used.
            Dim initializer As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Entry = PropertySetProperties.Id
        End Sub
        
        #Region "Overrides"
        
        ''' <summary>
        ''' Factory handed to the type-level entry. It builds an entity bound to the given set
        ''' through the public constructor, which then runs Initialize. Passing Nothing for es gives
        ''' the same result as the parameterless constructor.
        ''' </summary>
        Private Shared Function __tbClientMihaLevel_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of tbClientMihaLevel)) As tbClientMihaLevel
            ' Returns a new instance on every call. It never reuses an existing entity.
            Return New tbClientMihaLevel(es)
        End Function
                
        ''' <summary>
        ''' Post-creation hook. The body is empty, so a new entity gets no default values and no
        ''' extra setup from here. Defaults would go in this body.
        ''' </summary>
        Private Shared Sub __tbClientMihaLevel_Created(ByVal e As tbClientMihaLevel)
        End Sub
                
        ''' <summary>
        ''' The result is always False. The save callback therefore
        ''' always reports that this entity may not be saved while it has validation errors.
        ''' </summary>
        Private Shared Function __tbClientMihaLevel_AllowSaveWithErrors(ByVal e As tbClientMihaLevel) As System.Boolean
            Return False
        End Function
        #End Region
        
        #Region "Constructors"
        
        ''' <summary>
        ''' Public parameterless constructor. It only runs the base EntityDetails constructor and
        ''' assigns none of the Data fields itself.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
        Public Sub New()
            ' The base constructor is the only work done, so the fields keep their default values
            ' at this point.
            MyBase.New
        End Sub
        
        #End Region
        
        #Region "Details Accessors"
        
        ''' <summary>
        ''' Shadows hides the inherited Commands by name. The replacement returns the same MyBase
        ''' object typed as the entity-specific EntityCommandSet and adds no behavior.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
        Public Shadows ReadOnly Property Commands As Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass)
            Get
                ' Returns the base object as is. Nothing is created or cached here.
                Return MyBase.Commands
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the inherited Methods to expose the entity-specific EntityMethodSet type. The
        ''' value is still the base's own object.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
        Public Shadows ReadOnly Property Methods As Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass)
            Get
                ' Returns the base object as is.
                Return MyBase.Methods
            End Get
        End Property
        
        ''' <summary>
        ''' Shadows the inherited Properties so callers get this entity's PropertySet, with one
        ''' typed member per property.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
        Public Shadows ReadOnly Property Properties As tbClientMihaLevel.DetailsClass.PropertySet
            Get
                ' Returns the base value as PropertySet. Lookups through it go to the GetItem
                ' calls in PropertySet below.
                Return MyBase.Properties
            End Get
        End Property
        
        #End Region
        
        #Region "PropertySet"
        
        ''' <summary>
        ''' Per-instance view of the property objects. Each member looks up the shared entry through
        ''' GetItem and casts the result to the typed property class that matches the entry's
        ''' declaration.
        ''' </summary>
        <EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass)
            
            #Region "Properties"
            
            ''' <summary>
            ''' Typed handle on the Id property object, reached through the same shared entry the Id
            ''' accessors use.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing rather than throwing when GetItem returns an object
                    ' of another type. A mismatch between the entry and this declared type
                    ' therefore shows up as Nothing, not an exception.
                    Return TryCast(Me.GetItem(PropertySetProperties.Id),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Legs property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Legs As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Legs entry and casts to the Short-typed storage property. It
                    ' returns Nothing if the cast does not fit.
                    Return TryCast(Me.GetItem(PropertySetProperties.Legs),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Glutes property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Glutes As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Glutes entry. The cast target's type argument Short matches the
                    ' Glutes entry.
                    Return TryCast(Me.GetItem(PropertySetProperties.Glutes),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the LowBack property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property LowBack As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the LowBack entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.LowBack),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Trapezium property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Trapezium As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Trapezium entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.Trapezium),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Dorsal property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Dorsal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Dorsal entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.Dorsal),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Abdominal property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Abdominal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Abdominal entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.Abdominal),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Chest property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Chest As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Chest entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.Chest),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Arms property object.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Arms As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short)
                Get
                    ' Looks up the Arms entry and casts with TryCast.
                    Return TryCast(Me.GetItem(PropertySetProperties.Arms),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Channel9 property object. Its value type is Nullable(Of Short).
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Channel9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short))
                Get
                    ' The cast target names Nullable(Of Short). A Short-typed target would not
                    ' match this entry, and TryCast would give Nothing.
                    Return TryCast(Me.GetItem(PropertySetProperties.Channel9),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property
            
            ''' <summary>
            ''' Typed handle on the Channel10 property object, also Nullable(Of Short).
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Channel10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short))
                Get
                    ' Looks up the Channel10 entry and casts to the nullable storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Channel10),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property
            
            '''<Summary>User name that created entity</Summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property CreatedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String)
                Get
                    ' Looks up the CreatedBy entry and casts to the String storage property. The
                    ' property object still exists even though the entry has no set callback.
                    Return TryCast(Me.GetItem(PropertySetProperties.CreatedBy),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String))
                End Get
            End Property
            
            '''<Summary>Date and time when entity was created</Summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Created As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset))
                Get
                    ' Looks up the Created entry and casts to the Nullable DateTimeOffset storage
                    ' property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Created),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)))
                End Get
            End Property
            
            '''<Summary>User name that modified entity</Summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property ModifiedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String)
                Get
                    ' Looks up the ModifiedBy entry and casts to the String storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.ModifiedBy),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String))
                End Get
            End Property
            
            '''<Summary>Date and time when entity was last modified</Summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property Modified As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset))
                Get
                    ' Looks up the Modified entry and casts to the Nullable DateTimeOffset storage
                    ' property.
                    Return TryCast(Me.GetItem(PropertySetProperties.Modified),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)))
                End Get
            End Property
            
            '''<Summary>Changes when entity is modified</Summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte())
                Get
                    ' Looks up the RowVersion entry and casts to the Byte() storage property.
                    Return TryCast(Me.GetItem(PropertySetProperties.RowVersion),Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()))
                End Get
            End Property
            
            ''' <summary>
            ''' The only member here typed as an EntityReferenceProperty and not a storage property,
            ''' because tbClientItem points at another entity.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public ReadOnly Property tbClientItem As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem)
                Get
                    ' Casts to EntityReferenceProperty(Of ..., tbClientItem). A storage-property
                    ' cast would not match this entry, and TryCast would give Nothing.
                    Return TryCast(Me.GetItem(PropertySetProperties.tbClientItem),Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem))
                End Get
            End Property
            
            #End Region
            
            #Region "Constructors"
            
            ''' <summary>
            ''' Parameterless constructor that runs only the base EntityPropertySet constructor. The
            ''' property objects are found later through GetItem, not created here.
            ''' </summary>
            <System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Performance", "CA1811")> _ 
            Public Sub New()
                ' No fields are set here, so every lookup goes through GetItem with a shared
                ' entry.
                MyBase.New
            End Sub
            
            #End Region
            
        End Class 'PropertySet
        
        #End Region
                
        ''' <summary>
        ''' Holds the shared entry for every property plus the callbacks each entry points to.
        ''' Friend keeps it inside this assembly. The public accessors on the entity and the
        ''' PropertySet lookups both key on these fields.
        ''' </summary>
        <EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
        <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Class PropertySetProperties
            
            #Region "Properties EntityPropertyDefinitions"
            
            ''' <summary>
            ''' Entry arguments in order: the name "Id", the stub wrapped in DetailsStub, then
            ''' ComputeIsReadOnly, Validate, GetImplementationValue, SetImplementationValue and
            ''' OnValueChanged. Shared ReadOnly means it is created once during type initialization,
            ''' and every entity uses the same object.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Entry("Id", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf PropertySetProperties._Id_ComputeIsReadOnly, AddressOf PropertySetProperties._Id_Validate, AddressOf PropertySetProperties._Id_GetImplementationValue, AddressOf PropertySetProperties._Id_SetImplementationValue, AddressOf PropertySetProperties._Id_OnValueChanged)
            
            ''' <summary>
            ''' Legs entry. It has the same seven arguments as Id, with Short as the value type and
            ''' "Legs" as the name.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Legs As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Legs", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Legs_Stub), AddressOf PropertySetProperties._Legs_ComputeIsReadOnly, AddressOf PropertySetProperties._Legs_Validate, AddressOf PropertySetProperties._Legs_GetImplementationValue, AddressOf PropertySetProperties._Legs_SetImplementationValue, AddressOf PropertySetProperties._Legs_OnValueChanged)
            
            ''' <summary>
            ''' Glutes entry. It has all seven callbacks, including a real set callback.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Glutes As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Glutes", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Glutes_Stub), AddressOf PropertySetProperties._Glutes_ComputeIsReadOnly, AddressOf PropertySetProperties._Glutes_Validate, AddressOf PropertySetProperties._Glutes_GetImplementationValue, AddressOf PropertySetProperties._Glutes_SetImplementationValue, AddressOf PropertySetProperties._Glutes_OnValueChanged)
            
            ''' <summary>
            ''' LowBack entry. Its stub leads to _LowBack.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly LowBack As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("LowBack", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _LowBack_Stub), AddressOf PropertySetProperties._LowBack_ComputeIsReadOnly, AddressOf PropertySetProperties._LowBack_Validate, AddressOf PropertySetProperties._LowBack_GetImplementationValue, AddressOf PropertySetProperties._LowBack_SetImplementationValue, AddressOf PropertySetProperties._LowBack_OnValueChanged)
            
            ''' <summary>
            ''' Trapezium entry. Its stub leads to _Trapezium.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Trapezium As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Trapezium", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Trapezium_Stub), AddressOf PropertySetProperties._Trapezium_ComputeIsReadOnly, AddressOf PropertySetProperties._Trapezium_Validate, AddressOf PropertySetProperties._Trapezium_GetImplementationValue, AddressOf PropertySetProperties._Trapezium_SetImplementationValue, AddressOf PropertySetProperties._Trapezium_OnValueChanged)
            
            ''' <summary>
            ''' Dorsal entry. Its stub leads to _Dorsal.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Dorsal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Dorsal", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Dorsal_Stub), AddressOf PropertySetProperties._Dorsal_ComputeIsReadOnly, AddressOf PropertySetProperties._Dorsal_Validate, AddressOf PropertySetProperties._Dorsal_GetImplementationValue, AddressOf PropertySetProperties._Dorsal_SetImplementationValue, AddressOf PropertySetProperties._Dorsal_OnValueChanged)
            
            ''' <summary>
            ''' Abdominal entry. Its stub leads to _Abdominal.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Abdominal As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Abdominal", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Abdominal_Stub), AddressOf PropertySetProperties._Abdominal_ComputeIsReadOnly, AddressOf PropertySetProperties._Abdominal_Validate, AddressOf PropertySetProperties._Abdominal_GetImplementationValue, AddressOf PropertySetProperties._Abdominal_SetImplementationValue, AddressOf PropertySetProperties._Abdominal_OnValueChanged)
            
            ''' <summary>
            ''' Chest entry. Its stub leads to _Chest.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Chest As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Chest", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Chest_Stub), AddressOf PropertySetProperties._Chest_ComputeIsReadOnly, AddressOf PropertySetProperties._Chest_Validate, AddressOf PropertySetProperties._Chest_GetImplementationValue, AddressOf PropertySetProperties._Chest_SetImplementationValue, AddressOf PropertySetProperties._Chest_OnValueChanged)
            
            ''' <summary>
            ''' Arms entry. Its stub leads to _Arms.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Arms As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Entry("Arms", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data)(AddressOf _Arms_Stub), AddressOf PropertySetProperties._Arms_ComputeIsReadOnly, AddressOf PropertySetProperties._Arms_Validate, AddressOf PropertySetProperties._Arms_GetImplementationValue, AddressOf PropertySetProperties._Arms_SetImplementationValue, AddressOf PropertySetProperties._Arms_OnValueChanged)
            
            ''' <summary>
            ''' Channel9 entry. Every generic argument uses Nullable(Of Short), so the stub, the get
            ''' callback and the set callback all carry nullable values.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Channel9 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Entry("Channel9", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Channel9_Stub), AddressOf PropertySetProperties._Channel9_ComputeIsReadOnly, AddressOf PropertySetProperties._Channel9_Validate, AddressOf PropertySetProperties._Channel9_GetImplementationValue, AddressOf PropertySetProperties._Channel9_SetImplementationValue, AddressOf PropertySetProperties._Channel9_OnValueChanged)
            
            ''' <summary>
            ''' Channel10 entry. It is built like Channel9 and uses Nullable(Of Short) throughout.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Channel10 As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Entry("Channel10", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Channel10_Stub), AddressOf PropertySetProperties._Channel10_ComputeIsReadOnly, AddressOf PropertySetProperties._Channel10_Validate, AddressOf PropertySetProperties._Channel10_GetImplementationValue, AddressOf PropertySetProperties._Channel10_SetImplementationValue, AddressOf PropertySetProperties._Channel10_OnValueChanged)
            
            ''' <summary>
            ''' Passes Nothing where the other entries pass a SetImplementationValue callback.
            ''' IImplementation declares CreatedBy ReadOnly, so there is no setter to call.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly CreatedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Entry("CreatedBy", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf PropertySetProperties._CreatedBy_ComputeIsReadOnly, AddressOf PropertySetProperties._CreatedBy_Validate, AddressOf PropertySetProperties._CreatedBy_GetImplementationValue, Nothing, AddressOf PropertySetProperties._CreatedBy_OnValueChanged)
            
            ''' <summary>
            ''' Created entry. It also passes Nothing for the set callback, matching the ReadOnly
            ''' Created on IImplementation.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Created As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Entry("Created", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf PropertySetProperties._Created_ComputeIsReadOnly, AddressOf PropertySetProperties._Created_Validate, AddressOf PropertySetProperties._Created_GetImplementationValue, Nothing, AddressOf PropertySetProperties._Created_OnValueChanged)
            
            ''' <summary>
            ''' ModifiedBy entry. Nothing is passed for the set callback.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly ModifiedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Entry("ModifiedBy", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf PropertySetProperties._ModifiedBy_ComputeIsReadOnly, AddressOf PropertySetProperties._ModifiedBy_Validate, AddressOf PropertySetProperties._ModifiedBy_GetImplementationValue, Nothing, AddressOf PropertySetProperties._ModifiedBy_OnValueChanged)
            
            ''' <summary>
            ''' Modified entry. Nothing is passed for the set callback. It is the last of the four
            ''' read-only audit entries.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly Modified As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Entry("Modified", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf PropertySetProperties._Modified_ComputeIsReadOnly, AddressOf PropertySetProperties._Modified_Validate, AddressOf PropertySetProperties._Modified_GetImplementationValue, Nothing, AddressOf PropertySetProperties._Modified_OnValueChanged)
            
            ''' <summary>
            ''' RowVersion entry. Unlike the audit entries, it passes a real set callback, because
            ''' IImplementation.RowVersion is read-write.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()).Entry("RowVersion", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf PropertySetProperties._RowVersion_ComputeIsReadOnly, AddressOf PropertySetProperties._RowVersion_Validate, AddressOf PropertySetProperties._RowVersion_GetImplementationValue, AddressOf PropertySetProperties._RowVersion_SetImplementationValue, AddressOf PropertySetProperties._RowVersion_OnValueChanged)
            
            ''' <summary>
            ''' Reference entry, with more callbacks than the storage entries. After Validate it
            ''' takes GetCoreImplementationValue, GetImplementationValue, SetImplementationValue,
            ''' Refresh and OnValueChanged, in that order.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)>  _
            Public Shared ReadOnly tbClientItem As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem).Entry("tbClientItem", New DetailsStub(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem).Data)(AddressOf _tbClientItem_Stub), AddressOf PropertySetProperties._tbClientItem_ComputeIsReadOnly, AddressOf PropertySetProperties._tbClientItem_Validate, AddressOf PropertySetProperties._tbClientItem_GetCoreImplementationValue, AddressOf PropertySetProperties._tbClientItem_GetImplementationValue, AddressOf PropertySetProperties._tbClientItem_SetImplementationValue, AddressOf PropertySetProperties._tbClientItem_Refresh, AddressOf PropertySetProperties._tbClientItem_OnValueChanged)
            
            #End Region
            
            #Region "Property Accessors"
            
            #Region "Id Property"
            
            ''' <summary>
            ''' The entry is shared by all entities, but the field belongs to one DetailsClass. The
            ''' stub bridges the two by handing d and d's own _Id field, along with sf, to the
            ''' callback. PropertySetProperties may touch the private field because it is nested in
            ''' DetailsClass.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Integer).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub
            
            ''' <summary>
            ''' Read-only check for Id. It returns False for every entity and does not look at e.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' Validation hook for Id. The body is empty, so no result is ever added to r, and no
            ''' Id value is rejected here.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Id from the object behind ImplementationEntity, whose type declares Id As
            ''' Integer.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function
            
            ''' <summary>
            ''' Writes v into the implementation object's Id. The property's other callbacks are not
            ''' called from here.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id=v
            End Sub
            
            ''' <summary>
            ''' Change hook for Id. The empty body means a new Id triggers no other update.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Id Property
            
            #Region "Legs Property"
            
            ''' <summary>
            ''' Hands d and d._Legs to the callback, so the shared Legs entry reaches this entity's
            ''' own Legs storage.
            ''' </summary>
            Private Shared Sub _Legs_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Legs, sf)
            End Sub
            
            ''' <summary>
            ''' The Legs property is never reported read-only by this callback.
            ''' </summary>
            Private Shared Function _Legs_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' Adds no validation results, so any Short value passes.
            ''' </summary>
            Private Shared Sub _Legs_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Legs from the implementation object.
            ''' </summary>
            Private Shared Function _Legs_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Legs
            End Function
            
            ''' <summary>
            ''' Writes v to the implementation object's Legs.
            ''' </summary>
            Private Shared Sub _Legs_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Legs=v
            End Sub
            
            ''' <summary>
            ''' No action when Legs changes.
            ''' </summary>
            Private Shared Sub _Legs_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Legs Property
            
            #Region "Glutes Property"
            
            ''' <summary>
            ''' Routes the shared Glutes entry to d._Glutes.
            ''' </summary>
            Private Shared Sub _Glutes_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Glutes, sf)
            End Sub
            
            ''' <summary>
            ''' Glutes is never read-only through this check.
            ''' </summary>
            Private Shared Function _Glutes_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Glutes.
            ''' </summary>
            Private Shared Sub _Glutes_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Glutes from the implementation object.
            ''' </summary>
            Private Shared Function _Glutes_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Glutes
            End Function
            
            ''' <summary>
            ''' Writes Glutes on the implementation object.
            ''' </summary>
            Private Shared Sub _Glutes_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Glutes=v
            End Sub
            
            ''' <summary>
            ''' No action when Glutes changes.
            ''' </summary>
            Private Shared Sub _Glutes_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Glutes Property
            
            #Region "LowBack Property"
            
            ''' <summary>
            ''' Routes the shared LowBack entry to d._LowBack.
            ''' </summary>
            Private Shared Sub _LowBack_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LowBack, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _LowBack_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for LowBack.
            ''' </summary>
            Private Shared Sub _LowBack_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads LowBack from the implementation object.
            ''' </summary>
            Private Shared Function _LowBack_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.LowBack
            End Function
            
            ''' <summary>
            ''' Writes LowBack on the implementation object.
            ''' </summary>
            Private Shared Sub _LowBack_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.LowBack=v
            End Sub
            
            ''' <summary>
            ''' No action when LowBack changes.
            ''' </summary>
            Private Shared Sub _LowBack_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'LowBack Property
            
            #Region "Trapezium Property"
            
            ''' <summary>
            ''' Routes the shared Trapezium entry to d._Trapezium.
            ''' </summary>
            Private Shared Sub _Trapezium_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Trapezium, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Trapezium_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Trapezium.
            ''' </summary>
            Private Shared Sub _Trapezium_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Trapezium from the implementation object.
            ''' </summary>
            Private Shared Function _Trapezium_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Trapezium
            End Function
            
            ''' <summary>
            ''' Writes Trapezium on the implementation object.
            ''' </summary>
            Private Shared Sub _Trapezium_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Trapezium=v
            End Sub
            
            ''' <summary>
            ''' No action when Trapezium changes.
            ''' </summary>
            Private Shared Sub _Trapezium_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Trapezium Property
            
            #Region "Dorsal Property"
            
            ''' <summary>
            ''' Routes the shared Dorsal entry to d._Dorsal.
            ''' </summary>
            Private Shared Sub _Dorsal_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Dorsal, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Dorsal_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Dorsal.
            ''' </summary>
            Private Shared Sub _Dorsal_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Dorsal from the implementation object.
            ''' </summary>
            Private Shared Function _Dorsal_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Dorsal
            End Function
            
            ''' <summary>
            ''' Writes Dorsal on the implementation object.
            ''' </summary>
            Private Shared Sub _Dorsal_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Dorsal=v
            End Sub
            
            ''' <summary>
            ''' No action when Dorsal changes.
            ''' </summary>
            Private Shared Sub _Dorsal_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Dorsal Property
            
            #Region "Abdominal Property"
            
            ''' <summary>
            ''' Routes the shared Abdominal entry to d._Abdominal.
            ''' </summary>
            Private Shared Sub _Abdominal_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Abdominal, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Abdominal_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Abdominal.
            ''' </summary>
            Private Shared Sub _Abdominal_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Abdominal from the implementation object.
            ''' </summary>
            Private Shared Function _Abdominal_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Abdominal
            End Function
            
            ''' <summary>
            ''' Writes Abdominal on the implementation object.
            ''' </summary>
            Private Shared Sub _Abdominal_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Abdominal=v
            End Sub
            
            ''' <summary>
            ''' No action when Abdominal changes.
            ''' </summary>
            Private Shared Sub _Abdominal_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Abdominal Property
            
            #Region "Chest Property"
            
            ''' <summary>
            ''' Routes the shared Chest entry to d._Chest.
            ''' </summary>
            Private Shared Sub _Chest_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Chest, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Chest_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Chest.
            ''' </summary>
            Private Shared Sub _Chest_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Chest from the implementation object.
            ''' </summary>
            Private Shared Function _Chest_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Chest
            End Function
            
            ''' <summary>
            ''' Writes Chest on the implementation object.
            ''' </summary>
            Private Shared Sub _Chest_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Chest=v
            End Sub
            
            ''' <summary>
            ''' No action when Chest changes.
            ''' </summary>
            Private Shared Sub _Chest_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Chest Property
            
            #Region "Arms Property"
            
            ''' <summary>
            ''' Routes the shared Arms entry to d._Arms.
            ''' </summary>
            Private Shared Sub _Arms_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Short).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Arms, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Arms_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Arms.
            ''' </summary>
            Private Shared Sub _Arms_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Arms from the implementation object.
            ''' </summary>
            Private Shared Function _Arms_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Short
                Return d.ImplementationEntity.Arms
            End Function
            
            ''' <summary>
            ''' Writes Arms on the implementation object.
            ''' </summary>
            Private Shared Sub _Arms_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Short)
                d.ImplementationEntity.Arms=v
            End Sub
            
            ''' <summary>
            ''' No action when Arms changes.
            ''' </summary>
            Private Shared Sub _Arms_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Arms Property
            
            #Region "Channel9 Property"
            
            ''' <summary>
            ''' Routes the shared Channel9 entry to d._Channel9, whose value type is Nullable(Of
            ''' Short).
            ''' </summary>
            Private Shared Sub _Channel9_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Channel9, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Channel9_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules, so both Nothing and any Short pass.
            ''' </summary>
            Private Shared Sub _Channel9_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the implementation object's Channel9 as is, including Nothing.
            ''' </summary>
            Private Shared Function _Channel9_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Channel9
            End Function
            
            ''' <summary>
            ''' Writes v, which may be Nothing, to the implementation object's Channel9.
            ''' </summary>
            Private Shared Sub _Channel9_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Channel9=v
            End Sub
            
            ''' <summary>
            ''' No action when Channel9 changes.
            ''' </summary>
            Private Shared Sub _Channel9_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Channel9 Property
            
            #Region "Channel10 Property"
            
            ''' <summary>
            ''' Routes the shared Channel10 entry to d._Channel10.
            ''' </summary>
            Private Shared Sub _Channel10_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Channel10, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Channel10_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules, so Nothing and any Short pass.
            ''' </summary>
            Private Shared Sub _Channel10_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the implementation object's Channel10 as is, including Nothing.
            ''' </summary>
            Private Shared Function _Channel10_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Channel10
            End Function
            
            ''' <summary>
            ''' Writes v, which may be Nothing, to the implementation object's Channel10.
            ''' </summary>
            Private Shared Sub _Channel10_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Channel10=v
            End Sub
            
            ''' <summary>
            ''' No action when Channel10 changes.
            ''' </summary>
            Private Shared Sub _Channel10_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Channel10 Property
            
            #Region "CreatedBy Property"
            
            ''' <summary>
            ''' Routes the shared CreatedBy entry to d._CreatedBy.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._CreatedBy, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity, even though no set callback exists for CreatedBy.
            ''' </summary>
            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for CreatedBy.
            ''' </summary>
            Private Shared Sub _CreatedBy_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads CreatedBy from the implementation object. No matching set callback exists,
            ''' because the interface member is ReadOnly.
            ''' </summary>
            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As String
                Return d.ImplementationEntity.CreatedBy
            End Function
            
            ''' <summary>
            ''' No action when CreatedBy changes.
            ''' </summary>
            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'CreatedBy Property
            
            #Region "Created Property"
            
            ''' <summary>
            ''' Routes the shared Created entry to d._Created.
            ''' </summary>
            Private Shared Sub _Created_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Created, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Created.
            ''' </summary>
            Private Shared Sub _Created_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Created from the implementation object, and the result can be Nothing.
            ''' </summary>
            Private Shared Function _Created_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As System.Nullable(Of System.DateTimeOffset)
                Return d.ImplementationEntity.Created
            End Function
            
            ''' <summary>
            ''' No action when Created changes.
            ''' </summary>
            Private Shared Sub _Created_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Created Property
            
            #Region "ModifiedBy Property"
            
            ''' <summary>
            ''' Routes the shared ModifiedBy entry to d._ModifiedBy.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, String).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModifiedBy, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for ModifiedBy.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads ModifiedBy from the implementation object. There is no setter counterpart.
            ''' </summary>
            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As String
                Return d.ImplementationEntity.ModifiedBy
            End Function
            
            ''' <summary>
            ''' No action when ModifiedBy changes.
            ''' </summary>
            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'ModifiedBy Property
            
            #Region "Modified Property"
            
            ''' <summary>
            ''' Routes the shared Modified entry to d._Modified.
            ''' </summary>
            Private Shared Sub _Modified_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, System.Nullable(Of System.DateTimeOffset)).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Modified, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules for Modified.
            ''' </summary>
            Private Shared Sub _Modified_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Reads Modified from the implementation object, and the result can be Nothing.
            ''' </summary>
            Private Shared Function _Modified_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As System.Nullable(Of System.DateTimeOffset)
                Return d.ImplementationEntity.Modified
            End Function
            
            ''' <summary>
            ''' No action when Modified changes.
            ''' </summary>
            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'Modified Property
            
            #Region "RowVersion Property"
            
            ''' <summary>
            ''' Routes the shared RowVersion entry to d._RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, Byte()).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules, so Nothing and arrays of any length pass.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the implementation object's RowVersion array as is.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function
            
            ''' <summary>
            ''' Writes v to the implementation object's RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion=v
            End Sub
            
            ''' <summary>
            ''' No action when RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'RowVersion Property
            
            #Region "tbClientItem Property"
            
            ''' <summary>
            ''' Routes the shared tbClientItem entry to d._tbClientItem, the reference Data field.
            ''' </summary>
            Private Shared Sub _tbClientItem_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientMihaLevel.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass, tbClientItem).Data), ByVal d As tbClientMihaLevel.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._tbClientItem, sf)
            End Sub
            
            ''' <summary>
            ''' Returns False for every entity.
            ''' </summary>
            Private Shared Function _tbClientItem_ComputeIsReadOnly(ByVal e As tbClientMihaLevel) As System.Boolean
                Return False
            End Function
            
            ''' <summary>
            ''' No validation rules, so this hook never rejects a related entity or Nothing.
            ''' </summary>
            Private Shared Sub _tbClientItem_Validate(ByVal e As tbClientMihaLevel, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub
            
            ''' <summary>
            ''' Returns the untyped IEntityImplementation held by the implementation object. The
            ''' interface declares tbClientItem with that type, not as the tbClientItem entity.
            ''' </summary>
            Private Shared Function _tbClientItem_GetCoreImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.tbClientItem
            End Function
            
            ''' <summary>
            ''' Typed get. GetImplementationValue is told the related entity type and its details
            ''' type, and is given the shared entry and this entity's reference field. The raw
            ''' implementation value from the core callback is not exposed here.
            ''' </summary>
            Private Shared Function _tbClientItem_GetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass) As tbClientItem
                Return d.GetImplementationValue(Of tbClientItem, tbClientItem.DetailsClass)(tbClientMihaLevel.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem)
            End Function
            
            ''' <summary>
            ''' Typed set. The typed entity v goes to SetImplementationValue with the entry and the
            ''' reference field.
            ''' </summary>
            Private Shared Sub _tbClientItem_SetImplementationValue(ByVal d As tbClientMihaLevel.DetailsClass, ByVal v As tbClientItem)
                ' The lambda is how the helper writes back. It receives the IImplementation object
                ' i and the related entity's implementation ev, then assigns i.tbClientItem = ev.
                ' This keeps the interface's untyped member in step with the typed value.
                d.SetImplementationValue(Of tbClientItem, tbClientItem.DetailsClass)(tbClientMihaLevel.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem, Sub(i As tbClientMihaLevel.DetailsClass.IImplementation, ev As Microsoft.LightSwitch.Internal.IEntityImplementation) i.tbClientItem = ev, v)
            End Sub
            
            ''' <summary>
            ''' Refresh callback for the reference. It passes the same entry and field to
            ''' RefreshNavigationProperty, which takes the related entity type as its type argument.
            ''' </summary>
            Private Shared Sub _tbClientItem_Refresh(ByVal d As tbClientMihaLevel.DetailsClass)
                d.RefreshNavigationProperty(Of tbClientItem)(tbClientMihaLevel.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem)
            End Sub
            
            ''' <summary>
            ''' No action when tbClientItem changes.
            ''' </summary>
            Private Shared Sub _tbClientItem_OnValueChanged(ByVal e As tbClientMihaLevel)
            End Sub
            
            #End Region 'tbClientItem Property
            
            #End Region 'Property Accessors
            
        End Class 'PropertySetProperties
                
        #Region "Implementation Interface"
        
        ''' <summary>
        ''' Contract for the object behind ImplementationEntity, with one member per entity
        ''' property. Shadows makes the name IImplementation inside DetailsClass refer to this
        ''' interface even if a base type declares one of the same name.
        ''' </summary>
        Public Shadows Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation
            
            ''' <summary>
            ''' Read-write Integer. _Id_GetImplementationValue and _Id_SetImplementationValue read
            ''' and write it.
            ''' </summary>
            Property Id As Integer
            
            ''' <summary>
            ''' Read-write Short, used by the Legs get and set callbacks.
            ''' </summary>
            Property Legs As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Glutes callbacks.
            ''' </summary>
            Property Glutes As Short
            
            ''' <summary>
            ''' Read-write Short, used by the LowBack callbacks.
            ''' </summary>
            Property LowBack As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Trapezium callbacks.
            ''' </summary>
            Property Trapezium As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Dorsal callbacks.
            ''' </summary>
            Property Dorsal As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Abdominal callbacks.
            ''' </summary>
            Property Abdominal As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Chest callbacks.
            ''' </summary>
            Property Chest As Short
            
            ''' <summary>
            ''' Read-write Short, used by the Arms callbacks.
            ''' </summary>
            Property Arms As Short
            
            ''' <summary>
            ''' Read-write Nullable(Of Short), so the implementation can hold no value for Channel9.
            ''' </summary>
            Property Channel9 As System.Nullable(Of Short)
            
            ''' <summary>
            ''' Read-write Nullable(Of Short) for Channel10.
            ''' </summary>
            Property Channel10 As System.Nullable(Of Short)
            
            ''' <summary>
            ''' ReadOnly. For that reason the CreatedBy entry receives Nothing as its set callback
            ''' and has no setter method.
            ''' </summary>
            ReadOnly Property CreatedBy As String
            
            ''' <summary>
            ''' ReadOnly Nullable DateTimeOffset, with only a get callback.
            ''' </summary>
            ReadOnly Property Created As System.Nullable(Of System.DateTimeOffset)
            
            ''' <summary>
            ''' ReadOnly string, with only a get callback.
            ''' </summary>
            ReadOnly Property ModifiedBy As String
            
            ''' <summary>
            ''' ReadOnly Nullable DateTimeOffset, with only a get callback.
            ''' </summary>
            ReadOnly Property Modified As System.Nullable(Of System.DateTimeOffset)
            
            ''' <summary>
            ''' Read-write array. It is the only audit-style member here that has a setter.
            ''' </summary>
            Property RowVersion As Byte()
            
            ''' <summary>
            ''' Typed as IEntityImplementation, not as the tbClientItem entity. The reference
            ''' callbacks need both the core getter for this raw value and the typed getter and
            ''' setter that convert to and from the entity.
            ''' </summary>
            Property tbClientItem As Microsoft.LightSwitch.Internal.IEntityImplementation
            
        End Interface 'Implementation
        
        #End Region
        
    End Class 'DetailsClass
    
    #End Region 'tbClientMihaLevel Details Class
    
End Class 'tbClientMihaLevel
