' Defines a data entity with an integer Id, an objective text, creation and change stamps with the
' user names behind them, a row-version byte array and a link to one tbClientItem, built on the
' LightSwitch entity framework. Each public property of tbClientObjective reads or writes through
' EntityDetails, keyed by a shared descriptor in PropertySetProperties. Each descriptor bundles
' delegates that reach the per-instance storage in DetailsClass and the backing IImplementation
' object. DetailsClass's shared constructor registers factory, post-creation and save-policy
' callbacks, and the instance constructor must call Initialize before any property is used.
' PropertySet gives typed access to the per-entity property objects. The four audit properties
' offer no setter on the entity, in the interface or in their descriptors.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Framework.Server.Extensions


''' <summary>
''' Represents an entity in the <see cref="LightSwitchApplication.Application"/> data model.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
Public NotInheritable Class tbClientObjective
	Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass)
	
	''' <summary>
	''' Creates a new instance of the <see cref="tbClientObjective"/> class.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New()
		' Passes Nothing to the entity-set constructor so both constructors share one path. A
		' hand-built instance therefore gets the same Initialize step as one made by the
		' framework; only the set it joins differs.
		Me.New(Nothing)
	End Sub
	
	''' <summary>
	''' Creates a new instance of the <see cref="tbClientObjective"/> class which is associated with the provided entity set.
	''' </summary>
	''' <param name="entitySet">
	''' The collection of <see cref="tbClientObjective"/> entities to which to associate the new instance.
	''' </param>
	''' <remarks>
	''' The current instance is associated with the base collection of entities if <paramref name="entitySet"/> is Nothing.
	''' </remarks>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.tbClientObjective))
		' The base EntityObject constructor has to run first, because Initialize on the next line
		' works on a fully constructed object that is already bound to the given set.
		MyBase.New(entitySet)
		' Binds this instance to its DetailsClass machinery. Every property accessor below calls
		' EntityDetails.GetValue or SetValue with Me, so this step must finish inside the
		' constructor, before any caller can read or write a property. The factory
		' __tbClientObjective_CreateNew also reaches this line through the constructor, so
		' framework-created and hand-created instances are prepared alike.
		Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).Initialize(Me)
	End Sub
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private ReadOnly Property Application() As Global.Microsoft.LightSwitch.IApplication(Of LightSwitchApplication.DataWorkspace)
		Get
			Return Global.LightSwitchApplication.Application.Current
		End Get
	End Property
	
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Private ReadOnly Property DataWorkspace() As LightSwitchApplication.DataWorkspace
		Get
			Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace,LightSwitchApplication.DataWorkspace)
		End Get
	End Property
	
	''' <summary>
	''' Gets or sets the value of the <c>Id</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Property Id() As Integer
		Get
			' Reads go through EntityDetails with the shared Id descriptor rather than a field of
			' this class. That descriptor was built with _Id_Stub, which exposes this instance's
			' _Id storage, and with _Id_GetImplementationValue, which reads
			' ImplementationEntity.Id, so the framework holds both routes to the value.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of System.Int32)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Id)
		End Get
		Set
			' Writing passes the value to EntityDetails.SetValue with the same descriptor, whose
			' setter slot is _Id_SetImplementationValue and whose change hook is
			' _Id_OnValueChanged. The setter is public and _Id_ComputeIsReadOnly returns False, so
			' nothing in this class blocks a change of Id.
			Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).SetValue(Of System.Int32)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Id, value)
		End Set
	End Property
	
	''' <summary>
	''' Gets or sets the value of the <c>Objective</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Property Objective() As String
		Get
			' Objective is a String read by the same descriptor pattern as Id. This class adds no
			' check against Nothing or empty text, because _Objective_Validate leaves its results
			' builder untouched.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of System.String)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Objective)
		End Get
		Set
			' Example: obj.Objective = "Grow sales" calls SetValue(Me,
			' PropertySetProperties.Objective, "Grow sales"). That descriptor, registered under
			' the name "Objective", carries _Objective_SetImplementationValue, which stores the
			' text in d.ImplementationEntity.Objective. Any change to the descriptor wiring
			' changes where this assignment ends up.
			Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).SetValue(Of System.String)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Objective, value)
		End Set
	End Property
	
	''' <summary>
	''' Gets the value of the <c>CreatedBy</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public ReadOnly Property CreatedBy() As String
		Get
			' CreatedBy has no Set block, and its descriptor is built with Nothing in the setter
			' slot, so neither the entity nor the descriptor offers a way to write it from here.
			' Its read route is _CreatedBy_GetImplementationValue, backed by the _CreatedBy
			' storage.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of System.String)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.CreatedBy)
		End Get
	End Property
	
	''' <summary>
	''' Gets the person information of CreatedBy.
	''' </summary>
	Public ReadOnly Property CreatedByInfo() As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
		Get
			' Resolves the user name held in CreatedBy through the current application's
			' person-info factory. No result is kept by this class, so each read repeats the
			' lookup. What ResolvePerson returns for Nothing or for an unknown name is up to the
			' factory.
			Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.CreatedBy)
		End Get
	End Property
	
	''' <summary>
	''' Gets the value of the <c>Created</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public ReadOnly Property Created() As Global.System.Nullable(Of Global.System.DateTimeOffset)
		Get
			' The type is Nullable(Of DateTimeOffset), so an entity can report no value here and
			' callers should test HasValue first. When a value exists, DateTimeOffset keeps the
			' UTC offset together with the local time.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.DateTimeOffset))(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Created)
		End Get
	End Property
	
	''' <summary>
	''' Gets the value of the <c>ModifiedBy</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public ReadOnly Property ModifiedBy() As String
		Get
			' Read-only in the same way as CreatedBy: there is no Set block, and the ModifiedBy
			' descriptor passes Nothing as its setter.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of System.String)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.ModifiedBy)
		End Get
	End Property
	
	''' <summary>
	''' Gets the person information of ModifiedBy.
	''' </summary>
	Public ReadOnly Property ModifiedByInfo() As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
		Get
			' Same lookup as CreatedByInfo, but fed with ModifiedBy. The two are independent, and
			' each makes its own ResolvePerson call on every read.
			Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.ModifiedBy)
		End Get
	End Property
	
	''' <summary>
	''' Gets the value of the <c>Modified</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public ReadOnly Property Modified() As Global.System.Nullable(Of Global.System.DateTimeOffset)
		Get
			' Modified mirrors Created in type and wiring. Because both are nullable, code that
			' compares the two stamps must handle either one being empty.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of Global.System.Nullable(Of Global.System.DateTimeOffset))(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Modified)
		End Get
	End Property
	
	''' <summary>
	''' Gets or sets the value of the <c>RowVersion</c> property.
	''' </summary>
	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Property RowVersion() As Byte()
		Get
			' RowVersion can be set at every level: the public Set block, the IImplementation
			' property and the descriptor's setter slot, unlike the audit fields. The array is
			' returned as GetValue supplies it. Changing its contents in place does not go through
			' SetValue, so only assigning a new array uses the tracked setter path.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of System.Byte())(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.RowVersion)
		End Get
		Set
			' The EditorBrowsable Advanced setting only hides RowVersion from the default
			' completion list. The property stays public and writable through this setter, which
			' forwards to _RowVersion_SetImplementationValue through the descriptor.
			Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).SetValue(Of System.Byte())(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.RowVersion, value)
		End Set
	End Property
	
	''' <summary>
	''' Gets or sets the value of the <c>tbClientItem</c> property.
	''' </summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public Property tbClientItem() As LightSwitchApplication.tbClientItem
		Get
			' Reference to the related tbClientItem. Unlike the storage properties it uses an
			' EntityReferenceProperty descriptor, whose read route
			' _tbClientItem_GetImplementationValue turns the backing object's
			' IEntityImplementation into a tbClientItem entity.
			Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).GetValue(Of LightSwitchApplication.tbClientItem)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem)
		End Get
		Set
			' Assignment reaches _tbClientItem_SetImplementationValue, which stores the related
			' entity on the backing object through a lambda. No validation in this class rejects
			' Nothing, because _tbClientItem_Validate adds nothing.
			Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).SetValue(Of LightSwitchApplication.tbClientItem)(Me, Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem, value)
		End Set
	End Property
	
	''' <summary>
	''' Keeps track of all properties, methods, queries and actions for the <see cref="tbClientObjective"/> entity type.
	''' </summary>
	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
	<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
	Public NotInheritable Class DetailsClass
		Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientObjective.DetailsClass.IImplementation, LightSwitchApplication.tbClientObjective.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass))
		
		''' <summary>
		''' One Entry for the whole type, created in the shared constructor and holding the three
		''' type-level callbacks. The DebuggerBrowsable setting keeps it out of debugger variable
		''' windows.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private Shared ReadOnly __tbClientObjectiveEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).Entry
		
		''' <summary>
		''' Runs once, before DetailsClass is first used, so the callback Entry exists before any
		''' entity of this type goes through the framework's create or save steps.
		''' </summary>
		Shared Sub New()
			' Registers three callbacks in this order: the factory that builds a new entity for a
			' given set, the hook run after creation, and the policy that decides whether the
			' entity may be saved with validation errors. The order matches the Entry
			' constructor's parameters, so swapping two AddressOf arguments of matching shape
			' would silently swap their roles.
			Global.LightSwitchApplication.tbClientObjective.DetailsClass.__tbClientObjectiveEntry = New Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass).Entry(AddressOf Global.LightSwitchApplication.tbClientObjective.DetailsClass.__tbClientObjective_CreateNew, AddressOf Global.LightSwitchApplication.tbClientObjective.DetailsClass.__tbClientObjective_Created, AddressOf Global.LightSwitchApplication.tbClientObjective.DetailsClass.__tbClientObjective_AllowSaveWithErrors)
			Dim idEntry As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32).Entry = Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Id
		End Sub
		
		''' <summary>
		''' Factory held by the Entry. Given the target set es, it returns a new entity bound to es
		''' by way of the constructor that calls Initialize. An es of Nothing falls back to the base
		''' collection described on that constructor.
		''' </summary>
		Private Shared Function __tbClientObjective_CreateNew(ByVal es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of LightSwitchApplication.tbClientObjective)) As LightSwitchApplication.tbClientObjective
			Return New LightSwitchApplication.tbClientObjective(es)
		End Function
		
		''' <summary>
		''' Post-creation hook. Its body is empty, so a new tbClientObjective gets no default values
		''' from this class. Any defaults come from the framework or the backing store.
		''' </summary>
		Private Shared Sub __tbClientObjective_Created(ByVal e As LightSwitchApplication.tbClientObjective)
		End Sub
		
		''' <summary>
		''' Save-policy callback. It ignores e and returns False for every entity, so this type
		''' never opts in to saving while validation errors remain.
		''' </summary>
		Private Shared Function __tbClientObjective_AllowSaveWithErrors(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
			Return False
		End Function
		
		''' <summary>
		''' Shadows the base Commands with the same object, typed as EntityCommandSet for this
		''' entity, so callers get the specific type without a cast.
		''' </summary>
		Public Shadows ReadOnly Property Commands() As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass)
			Get
				Return MyBase.Commands
			End Get
		End Property
		
		''' <summary>
		''' Same shadowing as Commands, giving the base Methods value its concrete EntityMethodSet
		''' type.
		''' </summary>
		Public Shadows ReadOnly Property Methods() As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass)
			Get
				Return MyBase.Methods
			End Get
		End Property
		
		''' <summary>
		''' Returns the base Properties value typed as PropertySet, the type named in the Inherits
		''' clause. This opens the typed accessors such as Details.Properties.Objective.
		''' </summary>
		Public Shadows ReadOnly Property Properties() As LightSwitchApplication.tbClientObjective.DetailsClass.PropertySet
			Get
				Return MyBase.Properties
			End Get
		End Property
		
		''' <summary>
		''' Gets or sets the value of the <c>Id</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32).Data
		
		''' <summary>
		''' Gets or sets the value of the <c>Objective</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _Objective As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data
		
		''' <summary>
		''' Gets the value of the <c>CreatedBy</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _CreatedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data
		
		''' <summary>
		''' Gets the value of the <c>Created</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _Created As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Data
		
		''' <summary>
		''' Gets the value of the <c>ModifiedBy</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _ModifiedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data
		
		''' <summary>
		''' Gets the value of the <c>Modified</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _Modified As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Data
		
		''' <summary>
		''' Gets or sets the value of the <c>RowVersion</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte()).Data
		
		''' <summary>
		''' Gets or sets the value of the <c>tbClientItem</c> property.
		''' </summary>
		<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
		Private _tbClientItem As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem).Data
		
		''' <summary>
		''' Methods and property accessors that back the <see cref="tbClientObjective"/> entity type.
		''' </summary>
		Public Interface IImplementation
			Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation
			
			''' <summary>
			''' When implemented by a class, gets or sets the value of the <c>Id</c> property.
			''' </summary>
			Property Id As Global.System.Int32
			
			''' <summary>
			''' When implemented by a class, gets or sets the value of the <c>Objective</c> property.
			''' </summary>
			Property Objective As Global.System.String
			
			''' <summary>
			''' When implemented by a class, gets the value of the <c>CreatedBy</c> property.
			''' </summary>
			ReadOnly Property CreatedBy As Global.System.String
			
			''' <summary>
			''' When implemented by a class, gets the value of the <c>Created</c> property.
			''' </summary>
			ReadOnly Property Created As Global.System.Nullable(Of Global.System.DateTimeOffset)
			
			''' <summary>
			''' When implemented by a class, gets the value of the <c>ModifiedBy</c> property.
			''' </summary>
			ReadOnly Property ModifiedBy As Global.System.String
			
			''' <summary>
			''' When implemented by a class, gets the value of the <c>Modified</c> property.
			''' </summary>
			ReadOnly Property Modified As Global.System.Nullable(Of Global.System.DateTimeOffset)
			
			''' <summary>
			''' When implemented by a class, gets or sets the value of the <c>RowVersion</c> property.
			''' </summary>
			Property RowVersion As Global.System.Byte()
			
			''' <summary>
			''' When implemented by a class, gets or sets the value of the <c>tbClientItem</c> property.
			''' </summary>
			Property tbClientItem As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
			
		End Interface
		
		''' <summary>
		''' Typed view over one entity's property objects. Each accessor looks up the item for one
		''' shared descriptor and casts it. TryCast yields Nothing instead of throwing when the item
		''' has another type, so a mismatch between descriptor kind and accessor type shows up as a
		''' null return.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public NotInheritable Class PropertySet
			Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass)
			
			''' <summary>
			''' Gets the instance that represents the <c>Id</c> property.
			''' </summary>
			Public ReadOnly Property Id() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32)
				Get
					' GetItem is keyed by the descriptor object from PropertySetProperties, so
					' this returns the per-entity property whose value the top-level Id accessor
					' reads and writes.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Id),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>Objective</c> property.
			''' </summary>
			Public ReadOnly Property Objective() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String)
				Get
					' Same lookup for Objective. The result gives callers the property object
					' itself, not just the String it holds.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Objective),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>CreatedBy</c> property.
			''' </summary>
			Public ReadOnly Property CreatedBy() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String)
				Get
					' CreatedBy's property object has the same EntityStorageProperty-of-String
					' type as writable Objective. The difference between the two lies only in the
					' descriptor's setter slot, not in this type.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.CreatedBy),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>Created</c> property.
			''' </summary>
			Public ReadOnly Property Created() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset))
				Get
					' Created is cast with Nullable(Of DateTimeOffset) as its value type, matching
					' its descriptor. A cast using plain DateTimeOffset would not match and would
					' give Nothing.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Created),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>ModifiedBy</c> property.
			''' </summary>
			Public ReadOnly Property ModifiedBy() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String)
				Get
					' Lookup for ModifiedBy, typed exactly like CreatedBy.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.ModifiedBy),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>Modified</c> property.
			''' </summary>
			Public ReadOnly Property Modified() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset))
				Get
					' Lookup for Modified, typed exactly like Created.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.Modified),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>RowVersion</c> property.
			''' </summary>
			Public ReadOnly Property RowVersion() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte())
				Get
					' RowVersion's property object is typed on a byte array, matching its
					' descriptor and the IImplementation property.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.RowVersion),Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte()))
				End Get
			End Property
			
			''' <summary>
			''' Gets the instance that represents the <c>tbClientItem</c> property.
			''' </summary>
			Public ReadOnly Property tbClientItem() As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem)
				Get
					' This accessor casts to EntityReferenceProperty, matching the reference
					' descriptor. Casting this item to EntityStorageProperty would produce
					' Nothing.
					Return TryCast(Me.GetItem(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem),Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem))
				End Get
			End Property
			
		End Class
		
		''' <summary>
		''' Provides type-safe access to the dependency property descriptors for the properties of the <see cref="tbClientObjective"/> entity type.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
		<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>  _
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Class PropertySetProperties
			
			''' <summary>
			''' The descriptor that represents the <c>Id</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly [Id] As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32).Entry("Id", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_GetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_SetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Id_OnValueChanged)
			
			''' <summary>
			''' Stub held by the Id descriptor. The framework calls it with a callback c, and it
			''' hands c the details object d, this entity's _Id storage and the pass-through state
			''' sf. This is how one shared descriptor reaches per-entity storage without naming the
			''' field itself.
			''' </summary>
			Private Shared Sub _Id_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Int32).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._Id, sf)
			End Sub
			
			''' <summary>
			''' Read-only hook for Id. It returns False for every entity, so this hook never marks
			''' Id read-only, whatever the entity's state.
			''' </summary>
			Private Shared Function _Id_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' Validation hook for Id. It adds nothing to r, so Id has no property-level rules from
			''' this class.
			''' </summary>
			Private Shared Sub _Id_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Reads straight from ImplementationEntity, the backing object typed by
			''' IImplementation. An Int32 needs no conversion on the way out.
			''' </summary>
			Private Shared Function _Id_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As System.Int32
				Return d.ImplementationEntity.Id
			End Function
			
			''' <summary>
			''' Setter slot of the Id descriptor. It writes v into the backing object's Id.
			''' </summary>
			Private Shared Sub _Id_SetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal v As System.Int32)
				d.ImplementationEntity.Id = v
			End Sub
			
			''' <summary>
			''' Change hook for Id. The empty body means a new Id starts no follow-up work in this
			''' class.
			''' </summary>
			Private Shared Sub _Id_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>Objective</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly [Objective] As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry("Objective", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_GetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_SetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Objective_OnValueChanged)
			
			''' <summary>
			''' Stub for Objective, handing over d._Objective the same way _Id_Stub hands over _Id.
			''' A stub that pointed at another field would make the framework use the wrong
			''' property's storage.
			''' </summary>
			Private Shared Sub _Objective_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._Objective, sf)
			End Sub
			
			''' <summary>
			''' Objective stays editable as far as this hook decides, for every entity.
			''' </summary>
			Private Shared Function _Objective_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No required, length or format rules are added for Objective here.
			''' </summary>
			Private Shared Sub _Objective_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Read route for Objective, taken straight from the backing object's String.
			''' </summary>
			Private Shared Function _Objective_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As System.String
				Return d.ImplementationEntity.Objective
			End Function
			
			''' <summary>
			''' Setter slot used when Objective is assigned through the entity. Example: assigning
			''' "Grow sales" ends here as ImplementationEntity.Objective = "Grow sales".
			''' </summary>
			Private Shared Sub _Objective_SetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal v As System.String)
				d.ImplementationEntity.Objective = v
			End Sub
			
			''' <summary>
			''' Change hook for Objective. Editing the text triggers nothing further in this class.
			''' </summary>
			Private Shared Sub _Objective_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>CreatedBy</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly CreatedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry("CreatedBy", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._CreatedBy_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._CreatedBy_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._CreatedBy_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._CreatedBy_GetImplementationValue, Nothing, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._CreatedBy_OnValueChanged)
			
			''' <summary>
			''' CreatedBy has storage and a stub just like the writable properties. Only the
			''' descriptor's setter slot differs, where Nothing is passed.
			''' </summary>
			Private Shared Sub _CreatedBy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._CreatedBy, sf)
			End Sub
			
			''' <summary>
			''' Returns False even though CreatedBy has no setter. Read-only behaviour here comes
			''' from the missing setter, not from this hook.
			''' </summary>
			Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rules are added for CreatedBy.
			''' </summary>
			Private Shared Sub _CreatedBy_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Only route from the backing object to CreatedBy in this class. It reads the
			''' interface's ReadOnly CreatedBy property.
			''' </summary>
			Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As System.String
				Return d.ImplementationEntity.CreatedBy
			End Function
			
			''' <summary>
			''' Change hook for CreatedBy; it does nothing here.
			''' </summary>
			Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>Created</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly [Created] As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Entry("Created", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Created_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Created_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Created_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Created_GetImplementationValue, Nothing, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Created_OnValueChanged)
			
			''' <summary>
			''' Stub for Created, passing this entity's _Created storage to the callback along with
			''' d and sf.
			''' </summary>
			Private Shared Sub _Created_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._Created, sf)
			End Sub
			
			''' <summary>
			''' Like CreatedBy, Created is not made read-only by this hook. The descriptor simply
			''' has no setter.
			''' </summary>
			Private Shared Function _Created_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rules are added for Created, so an entity with no creation stamp is not flagged
			''' here.
			''' </summary>
			Private Shared Sub _Created_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Returns the backing object's nullable stamp unchanged, so an empty value stays empty
			''' rather than being replaced by a default date.
			''' </summary>
			Private Shared Function _Created_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As Global.System.Nullable(Of Global.System.DateTimeOffset)
				Return d.ImplementationEntity.Created
			End Function
			
			''' <summary>
			''' Change hook for Created; it does nothing here.
			''' </summary>
			Private Shared Sub _Created_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>ModifiedBy</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly ModifiedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Entry("ModifiedBy", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._ModifiedBy_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._ModifiedBy_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._ModifiedBy_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._ModifiedBy_GetImplementationValue, Nothing, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._ModifiedBy_OnValueChanged)
			
			''' <summary>
			''' Stub for ModifiedBy, handing over _ModifiedBy.
			''' </summary>
			Private Shared Sub _ModifiedBy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.String).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._ModifiedBy, sf)
			End Sub
			
			''' <summary>
			''' Returns False for every entity. Writing is ruled out by the Nothing setter slot, not
			''' by this hook.
			''' </summary>
			Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rules are added for ModifiedBy.
			''' </summary>
			Private Shared Sub _ModifiedBy_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Read route for ModifiedBy, the value that ModifiedByInfo later resolves to a person.
			''' </summary>
			Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As System.String
				Return d.ImplementationEntity.ModifiedBy
			End Function
			
			''' <summary>
			''' Change hook for ModifiedBy; it does nothing here.
			''' </summary>
			Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>Modified</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly Modified As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Entry("Modified", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Modified_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Modified_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Modified_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Modified_GetImplementationValue, Nothing, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._Modified_OnValueChanged)
			
			''' <summary>
			''' Stub for Modified, handing over _Modified.
			''' </summary>
			Private Shared Sub _Modified_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Nullable(Of Global.System.DateTimeOffset)).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._Modified, sf)
			End Sub
			
			''' <summary>
			''' Same read-only answer as for Created.
			''' </summary>
			Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rules are added for Modified, including none that compares it with Created.
			''' </summary>
			Private Shared Sub _Modified_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Returns the backing object's nullable change stamp unchanged.
			''' </summary>
			Private Shared Function _Modified_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As Global.System.Nullable(Of Global.System.DateTimeOffset)
				Return d.ImplementationEntity.Modified
			End Function
			
			''' <summary>
			''' Change hook for Modified; it does nothing here.
			''' </summary>
			Private Shared Sub _Modified_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>RowVersion</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte()).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte()).Entry("RowVersion", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_GetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_SetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._RowVersion_OnValueChanged)
			
			''' <summary>
			''' Stub for RowVersion, handing over the byte-array storage _RowVersion.
			''' </summary>
			Private Shared Sub _RowVersion_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, Global.System.Byte()).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._RowVersion, sf)
			End Sub
			
			''' <summary>
			''' RowVersion is not locked by this hook, which fits its public setter.
			''' </summary>
			Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rules are added for RowVersion, so no length or content check is made on the
			''' array.
			''' </summary>
			Private Shared Sub _RowVersion_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Returns the backing object's array reference as it stands.
			''' </summary>
			Private Shared Function _RowVersion_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As Global.System.Byte()
				Return d.ImplementationEntity.RowVersion
			End Function
			
			''' <summary>
			''' Setter slot for RowVersion. It replaces the backing object's array reference with v.
			''' </summary>
			Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal v As Global.System.Byte())
				d.ImplementationEntity.RowVersion = v
			End Sub
			
			''' <summary>
			''' Change hook for RowVersion; it does nothing here.
			''' </summary>
			Private Shared Sub _RowVersion_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
			''' <summary>
			''' The descriptor that represents the <c>tbClientItem</c> property.
			''' </summary>
			<System.Diagnostics.DebuggerBrowsableAttribute(System.Diagnostics.DebuggerBrowsableState.Never)>  _
			Public Shared ReadOnly tbClientItem As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem).Entry = New Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem).Entry("tbClientItem", AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_Stub, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_ComputeIsReadOnly, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_Validate, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_GetCoreImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_GetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_SetImplementationValue, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_Refresh, AddressOf LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties._tbClientItem_OnValueChanged)
			
			''' <summary>
			''' Reference stub. It hands over _tbClientItem, which is EntityReferenceProperty Data
			''' rather than storage Data, so the framework's callback must match that type.
			''' </summary>
			Private Shared Sub _tbClientItem_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of LightSwitchApplication.tbClientObjective.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientObjective, LightSwitchApplication.tbClientObjective.DetailsClass, LightSwitchApplication.tbClientItem).Data), ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal sf As Object)
				c(d, d._tbClientItem, sf)
			End Sub
			
			''' <summary>
			''' The link to tbClientItem can be changed as far as this hook decides.
			''' </summary>
			Private Shared Function _tbClientItem_ComputeIsReadOnly(ByVal e As LightSwitchApplication.tbClientObjective) As System.Boolean
				Return False
			End Function
			
			''' <summary>
			''' No rule here requires a related tbClientItem, so an objective without one is not
			''' flagged by this class.
			''' </summary>
			Private Shared Sub _tbClientItem_Validate(ByVal e As LightSwitchApplication.tbClientObjective, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)
			End Sub
			
			''' <summary>
			''' Raw read. It returns the related object as the backing entity holds it, typed only
			''' as IEntityImplementation. The reference descriptor takes this core-value slot in
			''' addition to the typed read below; storage descriptors have no such slot.
			''' </summary>
			Private Shared Function _tbClientItem_GetCoreImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
				Return d.ImplementationEntity.tbClientItem
			End Function
			
			''' <summary>
			''' Typed read. d.GetImplementationValue receives the descriptor and the _tbClientItem
			''' data and returns a tbClientItem. Passing tbClientItem.DetailsClass as a type
			''' argument ties the result to that entity's details type.
			''' </summary>
			Private Shared Function _tbClientItem_GetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass) As LightSwitchApplication.tbClientItem
				Return d.GetImplementationValue(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass)(LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem)
			End Function
			
			''' <summary>
			''' Typed write. SetImplementationValue receives the descriptor, the _tbClientItem data,
			''' the new entity v and the lambda Sub(i, ev) i.tbClientItem = ev. The lambda is the
			''' step that stores an implementation value on the backing object's
			''' IEntityImplementation-typed tbClientItem property.
			''' </summary>
			Private Shared Sub _tbClientItem_SetImplementationValue(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass, ByVal v As LightSwitchApplication.tbClientItem)
				d.SetImplementationValue(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass)(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem, Sub(i, ev) i.tbClientItem = ev, v)
			End Sub
			
			''' <summary>
			''' Refresh slot of the reference descriptor. It calls RefreshNavigationProperty with
			''' the descriptor and _tbClientItem so the navigation value can be brought up to date.
			''' </summary>
			Private Shared Sub _tbClientItem_Refresh(ByVal d As LightSwitchApplication.tbClientObjective.DetailsClass)
				d.RefreshNavigationProperty(Of LightSwitchApplication.tbClientItem)(Global.LightSwitchApplication.tbClientObjective.DetailsClass.PropertySetProperties.tbClientItem, d._tbClientItem)
			End Sub
			
			''' <summary>
			''' Change hook for the reference. Pointing the objective at another tbClientItem runs
			''' no extra code in this class.
			''' </summary>
			Private Shared Sub _tbClientItem_OnValueChanged(ByVal e As LightSwitchApplication.tbClientObjective)
			End Sub
			
		End Class
		
	End Class
	
End Class
