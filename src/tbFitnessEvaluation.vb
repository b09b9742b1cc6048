''' <summary>
''' Represents one stored record holding an Integer Id, an EvaluationDate, seventeen nullable Short
''' measurements, four read-only audit values, a Byte() RowVersion and a reference to a
''' tbClientItem. Every public property forwards to the shared EntityDetails GetValue or SetValue
''' helper, passing a shared entry from PropertySetProperties that picks the property. Each entry
''' carries callbacks that read or write the matching member of ImplementationEntity, whose shape
''' the nested IImplementation interface fixes. DetailsClass holds one Data slot per property for
''' each instance, plus a shared Entry that creates instances and refuses saves with errors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
Public NotInheritable Class tbFitnessEvaluation
    Inherits Microsoft.LightSwitch.Framework.Base.EntityObject(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass)

#Region "Entity Code"

    ''' <summary>Initializes a new instance of the tbFitnessEvaluation class.</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New()
        ' The parameterless form passes Nothing as the entity set and reuses the other
        ' constructor, so details initialization runs on this path too and no setup step is
        ' duplicated between the two constructors.
        Me.New(Nothing)
    End Sub

    ''' <summary>Initializes a new instance of the tbFitnessEvaluation class.</summary>
    ''' <param name="entitySet"></param>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Sub New(ByVal entitySet As Microsoft.LightSwitch.Framework.EntitySet(Of tbFitnessEvaluation))
        ' The entity set goes to the framework base first; VB requires MyBase.New as the first
        ' statement of a constructor, so the details call below always works on an object whose
        ' base part is already built.
        MyBase.New(entitySet)
        ' Prepares the DetailsClass state for this instance through the shared EntityDetails
        ' helper. It runs once per instance on both construction paths, before any property
        ' accessor below can be called on the new object, and every accessor later passes Me to
        ' this same helper.
        Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).Initialize(Me)
    End Sub

    ''' <summary>
    ''' Private shortcut to the running application, typed with this application's DataWorkspace.
    ''' The getter ignores Me entirely, so every entity instance gets the same object back from it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property Application() As Global.Microsoft.LightSwitch.IApplication(Of Global.LightSwitchApplication.DataWorkspace)
        Get
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Private accessor for the workspace this entity belongs to, found by walking from its own
    ''' details to its entity set, then to that set's data service, then to the service's workspace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Private ReadOnly Property DataWorkspace() As Global.LightSwitchApplication.DataWorkspace
        Get
            ' CType rather than TryCast means a workspace of another type raises
            ' InvalidCastException here instead of quietly yielding Nothing, so a mismatch
            ' surfaces at the point of access.
            Return CType(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, Global.LightSwitchApplication.DataWorkspace)
        End Get
    End Property

    ''' <summary>Gets or sets Id</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Id() As Integer
        Get
            ' Reads the Integer key through EntityDetails.GetValue keyed by the shared Id entry.
            ' That entry's get callback, _Id_GetImplementationValue, reads
            ' ImplementationEntity.Id, so the helper always stands between this property and the
            ' stored value.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of Integer)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            ' Writes go through SetValue with the same entry; its set callback assigns
            ' ImplementationEntity.Id as given, and _Id_ComputeIsReadOnly returns False, so
            ' nothing in this class itself marks the key as read-only after creation.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of Integer)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>Gets or sets EvaluationDate</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property EvaluationDate() As Date
        Get
            ' Date is a value type, so this getter cannot return Nothing; a record with no date
            ' assigned reads back as the Date type's default value rather than an empty marker,
            ' and callers cannot use HasValue to detect it.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of Date)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.EvaluationDate)
        End Get
        Set(value As Date)
            ' Unlike the measurement setters, this one reaches
            ' _EvaluationDate_SetImplementationValue, so what lands on ImplementationEntity is the
            ' result of ClearDateTimeKind(value) rather than value itself.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of Date)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.EvaluationDate, value)
        End Set
    End Property

    ''' <summary>Gets or sets Chest</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Chest() As System.Nullable(Of Short)
        Get
            ' Nullable(Of Short): a measurement never stored reads back as Nothing.
            ' Chest.GetValueOrDefault() turns that into 0, while Chest.HasValue tells a stored 0
            ' apart from no value at all, which matters before averaging or comparing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Chest)
        End Get
        Set(value As System.Nullable(Of Short))
            ' A Short holds whole numbers from -32768 to 32767. A caller converting 40000 with
            ' CShort gets an OverflowException before this setter ever runs; assigning Nothing
            ' stores no value.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Chest, value)
        End Set
    End Property

    ''' <summary>Gets or sets Waist</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Waist() As System.Nullable(Of Short)
        Get
            ' Nullable arithmetic carries Nothing through: with Waist at 80 and Hip missing, Waist
            ' + Hip is Nothing rather than 80, so sums across these measurements need HasValue
            ' checks or defaults first.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Waist)
        End Get
        Set(value As System.Nullable(Of Short))
            ' The value reaches ImplementationEntity.Waist unchanged through
            ' _Waist_SetImplementationValue; no set callback for a measurement in this class
            ' rounds, clamps or rescales what it is given.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Waist, value)
        End Set
    End Property

    ''' <summary>Gets or sets Abdomen</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Abdomen() As System.Nullable(Of Short)
        Get
            ' Comparisons with Nothing give Nothing: Abdomen > 90 is Nothing when no value is
            ' stored, and an If statement treats that as False, so a missing reading quietly falls
            ' into the Else branch.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Abdomen)
        End Get
        Set(value As System.Nullable(Of Short))
            ' CShort rounds half to even before a value gets here: CShort(87.5) is 88 and
            ' CShort(86.5) is 86, so fractional readings lose their fraction on the way in and two
            ' halves can round in different directions.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Abdomen, value)
        End Set
    End Property

    ''' <summary>Gets or sets Hip</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Hip() As System.Nullable(Of Short)
        Get
            ' Short + Short in VB yields a Short under the default integer overflow checks, so
            ' adding 30000 and 30000 from two of these properties raises OverflowException; widen
            ' to Integer before summing several readings.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Hip)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Under Option Strict On an Integer needs an explicit CShort to reach this Short?
            ' setter; with Option Strict Off the conversion is implicit and a value outside -32768
            ' to 32767 raises OverflowException at run time instead.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Hip, value)
        End Set
    End Property

    ''' <summary>Gets or sets RightArmRelaxed</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RightArmRelaxed() As System.Nullable(Of Short)
        Get
            ' The relaxed and contracted values are separate stored properties with no link in
            ' this class: RightArmContracted - RightArmRelaxed with 36 and 33 gives 3, and gives
            ' Nothing if either side is missing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmRelaxed)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Setting this property changes no other property; _RightArmRelaxed_OnValueChanged is
            ' empty, so any figure derived from the arm measurements has to be recomputed by
            ' whoever reads them.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmRelaxed, value)
        End Set
    End Property

    ''' <summary>Gets or sets RightArmContracted</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RightArmContracted() As System.Nullable(Of Short)
        Get
            ' The entry argument, not the property name, chooses which stored value comes back;
            ' each getter and setter in this region must pass its own PropertySetProperties field
            ' or it will read another property's slot.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmContracted)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Stores Nothing or a Short as given; _RightArmContracted_Validate adds no results, so
            ' 0 or a negative number passes this class's own checks unchanged.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmContracted, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeftArmRelaxed</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeftArmRelaxed() As System.Nullable(Of Short)
        Get
            ' Left-side counterpart of RightArmRelaxed with its own entry and Data slot; reading
            ' one side gives no information about the other, and a missing left value stays
            ' Nothing even when the right one is set.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmRelaxed)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Writes reach ImplementationEntity.LeftArmRelaxed through
            ' _LeftArmRelaxed_SetImplementationValue, and _LeftArmRelaxed_ComputeIsReadOnly
            ' returns False for every entity, so this class never reports the property as
            ' read-only.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmRelaxed, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeftArmContracted</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeftArmContracted() As System.Nullable(Of Short)
        Get
            ' Returns Nothing until a value is stored; a comparison such as LeftArmContracted >=
            ' RightArmContracted is Nothing whenever either side is missing, not False.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmContracted)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Assigning CShort(34.4) stores 34 and CShort(34.5) also stores 34 under
            ' round-half-to-even, so two different readings can end up equal once stored.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmContracted, value)
        End Set
    End Property

    ''' <summary>Gets or sets RightThighRelaxed</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RightThighRelaxed() As System.Nullable(Of Short)
        Get
            ' GetValueOrDefault(-1) on this value gives -1 for a missing thigh reading, which
            ' keeps a stored 0 distinguishable when downstream code needs a plain Short rather
            ' than a Short?.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighRelaxed)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Thigh values follow the same relaxed and contracted pairing as the arms, each member
            ' backed by its own slot in DetailsClass, here _RightThighRelaxed, and written through
            ' its own set callback.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighRelaxed, value)
        End Set
    End Property

    ''' <summary>Gets or sets RightThighContracted</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RightThighContracted() As System.Nullable(Of Short)
        Get
            ' Averaging two thigh values, (RightThighContracted + LeftThighContracted) / 2 with 60
            ' and 59 gives 59.5 as a Double?, because / on these operands is floating-point; the \
            ' operator would give 59 instead.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighContracted)
        End Get
        Set(value As System.Nullable(Of Short))
            ' The setter takes a Short?; passing Nothing or New Short?() both clear the stored
            ' value, and the empty _RightThighContracted_OnValueChanged means no other property
            ' reacts.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighContracted, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeftThighRelaxed</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeftThighRelaxed() As System.Nullable(Of Short)
        Get
            ' If(LeftThighRelaxed, 0S) gives the stored value, or 0 when none is stored; the
            ' two-argument If evaluates its second argument only when the first is Nothing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighRelaxed)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Routed through SetValue with PropertySetProperties.LeftThighRelaxed; that entry's
            ' set callback writes ImplementationEntity.LeftThighRelaxed, the member
            ' IImplementation declares for it.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighRelaxed, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeftThighContracted</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeftThighContracted() As System.Nullable(Of Short)
        Get
            ' Equality involving Nothing gives Nothing in VB, not True: LeftThighContracted =
            ' RightThighContracted is Nothing when either is missing; Nullable.Equals treats two
            ' missing values as equal and a missing and a stored one as unequal.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighContracted)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Last of the eight limb values; like the others it accepts any Short, negatives
            ' included, because its Validate callback adds nothing to the results builder.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighContracted, value)
        End Set
    End Property

    ''' <summary>Gets or sets Weight</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property Weight() As System.Nullable(Of Short)
        Get
            ' Weight is a whole-number Short? as well: a reading of 72.4 becomes 72 after CShort,
            ' so any finer resolution has to come from the unit the caller chooses before storing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Weight)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Storing Weight leaves FatMassWeight, FatMassPercentage and both lean mass values
            ' untouched; none of their callbacks in this class reads Weight, and Weight's own
            ' change callback is empty.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Weight, value)
        End Set
    End Property

    ''' <summary>Gets or sets FatMassWeight</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property FatMassWeight() As System.Nullable(Of Short)
        Get
            ' FatMassWeight / Weight with 15 and 75 gives 0.2 as a Double?, and Nothing if either
            ' is missing; a Weight of 0 gives positive infinity instead of an exception, because /
            ' here converts to Double.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassWeight)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Written as given through _FatMassWeight_SetImplementationValue; the value is not
            ' checked against Weight or any other property here.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassWeight, value)
        End Set
    End Property

    ''' <summary>Gets or sets FatMassPercentage</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property FatMassPercentage() As System.Nullable(Of Short)
        Get
            ' The percentage is stored as a whole-number Short?: 18.5 converted with CShort
            ' becomes 18 and 19.5 becomes 20 under round-half-to-even, so fractional percentages
            ' cannot be kept.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassPercentage)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Nothing in this class limits the value to 0 through 100; _FatMassPercentage_Validate
            ' is empty, so 150 or -5 passes this class's own checks.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassPercentage, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeanMuscleMassWeight</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeanMuscleMassWeight() As System.Nullable(Of Short)
        Get
            ' Read through its own entry, independent of FatMassWeight; the two mass values are
            ' not summed or compared anywhere in this class.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassWeight)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Assigning Nothing clears only this value; the getter then returns Nothing and
            ' HasValue is False, while every other measurement keeps what it held.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassWeight, value)
        End Set
    End Property

    ''' <summary>Gets or sets LeanMuscleMassPercentage</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property LeanMuscleMassPercentage() As System.Nullable(Of Short)
        Get
            ' Same whole-number Short? as FatMassPercentage; FatMassPercentage +
            ' LeanMuscleMassPercentage with 20 and 75 gives 95 as a Short?, and nothing here
            ' requires the pair to total 100.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassPercentage)
        End Get
        Set(value As System.Nullable(Of Short))
            ' Last writable measurement; like every setter above it goes through SetValue with its
            ' own entry and ends in an empty change callback.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of System.Nullable(Of Short))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassPercentage, value)
        End Set
    End Property

    ''' <summary>Gets CreatedBy</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property CreatedBy() As String
        Get
            ' Read-only on the entity in three ways: no setter exists here, the CreatedBy entry
            ' passes Nothing where other entries pass a set callback, and IImplementation declares
            ' the member ReadOnly, so the value only arrives from the implementation side.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of String)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>Gets CreatedByInfo</summary>
    Public ReadOnly Property CreatedByInfo() As Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Resolves the stored CreatedBy text into a PersonInfo through the current
            ' application's person-info factory on each read; nothing is cached in this class, so
            ' repeated reads repeat the lookup.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.CreatedBy)
        End Get
    End Property

    ''' <summary>Gets Created</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Created() As System.Nullable(Of DateTimeOffset)
        Get
            ' DateTimeOffset? keeps the offset together with the instant; like CreatedBy it has no
            ' setter, and its entry supplies no set callback.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of DateTimeOffset))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    ''' <summary>Gets ModifiedBy</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property ModifiedBy() As String
        Get
            ' Text counterpart of Modified; read-only by the same three means as CreatedBy: no
            ' setter, a Nothing set callback in its entry, and ReadOnly in IImplementation.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of String)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>Gets ModifiedByInfo</summary>
    Public ReadOnly Property ModifiedByInfo() As Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Same lookup as CreatedByInfo but on ModifiedBy. Unlike the accessors around it, this
            ' property and CreatedByInfo carry no DebuggerNonUserCode attribute, so with Just My
            ' Code the debugger can step into them.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.ModifiedBy)
        End Get
    End Property

    ''' <summary>Gets Modified</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public ReadOnly Property Modified() As System.Nullable(Of DateTimeOffset)
        Get
            ' Nullable so a record can report no modification time; the getter hands back whatever
            ' the Modified entry's get callback reads from ImplementationEntity.Modified.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of System.Nullable(Of DateTimeOffset))(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>Gets or sets RowVersion</summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property RowVersion() As Byte()
        Get
            ' EditorBrowsable Advanced hides RowVersion from the default IntelliSense list; unlike
            ' the audit values above it, this property also has a public setter.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of Byte())(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            ' The set callback assigns the array to ImplementationEntity.RowVersion as given, with
            ' no check on its length or content in this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of Byte())(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

    ''' <summary>Gets or sets tbClientItem</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    Public Property tbClientItem() As Global.LightSwitchApplication.tbClientItem
        Get
            ' Navigation to the related tbClientItem. Its entry is an EntityReferenceProperty,
            ' whose get callback converts the raw implementation object into the public
            ' tbClientItem type instead of reading it directly.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).GetValue(Of Global.LightSwitchApplication.tbClientItem)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.tbClientItem)
        End Get
        Set(value As Global.LightSwitchApplication.tbClientItem)
            ' The write path ends in DetailsClass.SetImplementationValue with a lambda that
            ' assigns the implementation side; assigning Nothing follows the same path as
            ' assigning an item.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).SetValue(Of Global.LightSwitchApplication.tbClientItem)(Me, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.tbClientItem, value)
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Per-instance bookkeeping for one entity: a Data slot per property, a shared Entry with
    ''' creation callbacks, and typed Commands, Methods and Properties views. EditorBrowsable Never
    ''' keeps it out of IntelliSense, and NotInheritable prevents subclasses.
    ''' </summary>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), _
     System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public NotInheritable Class DetailsClass
        Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, tbFitnessEvaluation.DetailsClass.IImplementation, tbFitnessEvaluation.DetailsClass.PropertySet, Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass), Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass))

#Region "Entry Fields"

        ''' <summary>
        ''' Shared across all instances and assigned once in the shared constructor; it bundles the
        ''' create, created and allow-save-with-errors callbacks declared below.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private Shared ReadOnly __tbFitnessEvaluationEntry As Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).Entry
        ''' <summary>
        ''' Per-instance storage for Id; _Id_Stub hands this field to framework callbacks, and
        ''' DebuggerBrowsable Never hides it from debugger variable windows.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Integer).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _EvaluationDate As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Date).Data
        ''' <summary>
        ''' Slots for the seventeen Short? measurements follow, one per property; each is reached
        ''' only through the Stub method of the same name in PropertySetProperties.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Chest As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Waist As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Abdomen As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Hip As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RightArmRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RightArmContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeftArmRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeftArmContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RightThighRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RightThighContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeftThighRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeftThighContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Weight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FatMassWeight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _FatMassPercentage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeanMuscleMassWeight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _LeanMuscleMassPercentage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data
        ''' <summary>
        ''' Audit slots for CreatedBy, Created, ModifiedBy and Modified hold state for values the
        ''' entity exposes read-only.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _CreatedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, String).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Created As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _ModifiedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, String).Data
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _Modified As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data
        ''' <summary>
        ''' Slot for the RowVersion array, handed out by _RowVersion_Stub like the others.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Reference slot: its Data type comes from EntityReferenceProperty rather than
        ''' EntityStorageProperty, and the typed get, set and refresh callbacks pass it to
        ''' DetailsClass helpers together with the shared entry.
        ''' </summary>
        <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
        Private _tbClientItem As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem).Data

        ''' <summary>
        ''' Runs once before DetailsClass is first used: it fixes the shared Entry, then touches
        ''' PropertySetProperties so the property entries exist by the time any instance works with
        ''' them.
        ''' </summary>
        Shared Sub New()
            ' Binds the three entity-level callbacks by AddressOf, so a change to their signatures
            ' breaks this line at compile time rather than at run time.
            Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.__tbFitnessEvaluationEntry = New Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass).Entry(AddressOf Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.__tbFitnessEvaluation_CreateNew, AddressOf Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.__tbFitnessEvaluation_Created, AddressOf Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.__tbFitnessEvaluation_AllowSaveWithErrors)
            ' Reading a shared field of PropertySetProperties forces that class's shared field
            ' initializers to run, in declaration order, during this constructor rather than
            ' later.
            Dim idEntry As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer).Entry = Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Factory the Entry calls when a new entity is needed for a set; it forwards es to the
        ''' public constructor, so the new object goes through the same details initialization.
        ''' </summary>
        Private Shared Function __tbFitnessEvaluation_CreateNew(ByVal es As Microsoft.LightSwitch.Framework.EntitySet(Of Global.LightSwitchApplication.tbFitnessEvaluation)) As Global.LightSwitchApplication.tbFitnessEvaluation
            Return New Global.LightSwitchApplication.tbFitnessEvaluation(es)
        End Function

        ''' <summary>
        ''' Hook run for a newly created entity; with an empty body, this class assigns no initial
        ''' values when an entity is created.
        ''' </summary>
        Private Shared Sub __tbFitnessEvaluation_Created(ByVal e As Global.LightSwitchApplication.tbFitnessEvaluation)
        End Sub

        ''' <summary>
        ''' Returns False for every entity, so this hook does not allow saving a record that carries
        ''' validation errors.
        ''' </summary>
        Private Shared Function __tbFitnessEvaluation_AllowSaveWithErrors(ByVal e As Global.LightSwitchApplication.tbFitnessEvaluation) As Boolean
            Return False
        End Function

#End Region


        ''' <summary>
        ''' Public parameterless constructor with no body; the slots declared above start at their
        ''' type defaults until the framework fills them.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Shadows the base Commands with the concrete EntityCommandSet type and returns the base
        ''' value unchanged, so only the static type seen by callers differs.
        ''' </summary>
        Public Shadows ReadOnly Property Commands() As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass)
            Get
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Same pattern for Methods: the member is retyped for this entity and adds no behavior.
        ''' </summary>
        Public Shadows ReadOnly Property Methods() As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass)
            Get
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Returns the base Properties as the nested PropertySet, whose members give typed access
        ''' to each property's object.
        ''' </summary>
        Public Shadows ReadOnly Property Properties() As Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySet
            Get
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Typed lookup surface: each read-only property fetches the property object for one entry
        ''' from the base set and casts it to its exact generic type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
         System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), _
         System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public NotInheritable Class PropertySet
            Inherits Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass)

            Public Sub New()
            End Sub

            ''' <summary>
            ''' Typed as an EntityStorageProperty of Integer; callers reach Id's property object
            ''' here, not its raw value.
            ''' </summary>
            Public ReadOnly Property Id() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer)
                Get
                    ' TryCast returns Nothing instead of throwing when GetItem yields an object of
                    ' another type, so a mismatch shows up as a Nothing result at the caller.
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Id), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Date-typed counterpart of Id, looked up by the EvaluationDate entry.
            ''' </summary>
            Public ReadOnly Property EvaluationDate() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Date)
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.EvaluationDate), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' The Short? measurements use the same lookup with EntityStorageProperty of
            ''' Nullable(Of Short); the entry passed to GetItem alone decides which property object
            ''' comes back.
            ''' </summary>
            Public ReadOnly Property Chest() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Chest), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property Waist() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Waist), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property Abdomen() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Abdomen), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property Hip() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Hip), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property RightArmRelaxed() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmRelaxed), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property RightArmContracted() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightArmContracted), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeftArmRelaxed() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmRelaxed), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeftArmContracted() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftArmContracted), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property RightThighRelaxed() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighRelaxed), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property RightThighContracted() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RightThighContracted), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeftThighRelaxed() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighRelaxed), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeftThighContracted() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeftThighContracted), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property Weight() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Weight), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property FatMassWeight() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassWeight), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property FatMassPercentage() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.FatMassPercentage), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeanMuscleMassWeight() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassWeight), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            Public ReadOnly Property LeanMuscleMassPercentage() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.LeanMuscleMassPercentage), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)))
                End Get
            End Property

            ''' <summary>
            ''' Audit property objects are still EntityStorageProperty instances, even though their
            ''' entries carry no set callback.
            ''' </summary>
            Public ReadOnly Property CreatedBy() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.CreatedBy), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Created() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Created), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)))
                End Get
            End Property

            Public ReadOnly Property ModifiedBy() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String)
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.ModifiedBy), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String))
                End Get
            End Property

            Public ReadOnly Property Modified() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset))
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.Modified), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Byte() property object for RowVersion, found through its own entry.
            ''' </summary>
            Public ReadOnly Property RowVersion() As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Byte())
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.RowVersion), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Byte()))
                End Get
            End Property

            ''' <summary>
            ''' Returns an EntityReferenceProperty rather than an EntityStorageProperty, matching
            ''' the reference entry declared for tbClientItem.
            ''' </summary>
            Public ReadOnly Property tbClientItem() As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem)
                Get
                    Return TryCast(MyBase.GetItem(Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass.PropertySetProperties.tbClientItem), Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem))
                End Get
            End Property

        End Class

        ''' <summary>
        ''' Friend holder of one shared entry per property; the entity's accessors, PropertySet and
        ''' the callbacks below all identify a property by these fields.
        ''' </summary>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
          System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), _
          System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Class PropertySetProperties
            ''' <summary>
            ''' Each storage entry takes, in order: the property name as text, a DetailsStub around
            ''' the Stub method, then the read-only, validate, get, set and change callbacks for
            ''' that property.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Id As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer).Entry("Id", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            ''' <summary>
            ''' EvaluationDate's entry wires _EvaluationDate_SetImplementationValue, the one set
            ''' callback here that alters its value before storing it.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly EvaluationDate As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Date).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Date).Entry("EvaluationDate", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Date).Data)(AddressOf _EvaluationDate_Stub), AddressOf _EvaluationDate_ComputeIsReadOnly, AddressOf _EvaluationDate_Validate, AddressOf _EvaluationDate_GetImplementationValue, AddressOf _EvaluationDate_SetImplementationValue, AddressOf _EvaluationDate_OnValueChanged)
            ''' <summary>
            ''' First of the seventeen Short? entries; they differ only in the name text and which
            ''' callbacks are bound, all in the same argument order as Chest.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Chest As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("Chest", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Chest_Stub), AddressOf _Chest_ComputeIsReadOnly, AddressOf _Chest_Validate, AddressOf _Chest_GetImplementationValue, AddressOf _Chest_SetImplementationValue, AddressOf _Chest_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Waist As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("Waist", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Waist_Stub), AddressOf _Waist_ComputeIsReadOnly, AddressOf _Waist_Validate, AddressOf _Waist_GetImplementationValue, AddressOf _Waist_SetImplementationValue, AddressOf _Waist_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Abdomen As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("Abdomen", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Abdomen_Stub), AddressOf _Abdomen_ComputeIsReadOnly, AddressOf _Abdomen_Validate, AddressOf _Abdomen_GetImplementationValue, AddressOf _Abdomen_SetImplementationValue, AddressOf _Abdomen_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Hip As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("Hip", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Hip_Stub), AddressOf _Hip_ComputeIsReadOnly, AddressOf _Hip_Validate, AddressOf _Hip_GetImplementationValue, AddressOf _Hip_SetImplementationValue, AddressOf _Hip_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RightArmRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("RightArmRelaxed", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _RightArmRelaxed_Stub), AddressOf _RightArmRelaxed_ComputeIsReadOnly, AddressOf _RightArmRelaxed_Validate, AddressOf _RightArmRelaxed_GetImplementationValue, AddressOf _RightArmRelaxed_SetImplementationValue, AddressOf _RightArmRelaxed_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RightArmContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("RightArmContracted", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _RightArmContracted_Stub), AddressOf _RightArmContracted_ComputeIsReadOnly, AddressOf _RightArmContracted_Validate, AddressOf _RightArmContracted_GetImplementationValue, AddressOf _RightArmContracted_SetImplementationValue, AddressOf _RightArmContracted_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeftArmRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeftArmRelaxed", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeftArmRelaxed_Stub), AddressOf _LeftArmRelaxed_ComputeIsReadOnly, AddressOf _LeftArmRelaxed_Validate, AddressOf _LeftArmRelaxed_GetImplementationValue, AddressOf _LeftArmRelaxed_SetImplementationValue, AddressOf _LeftArmRelaxed_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeftArmContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeftArmContracted", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeftArmContracted_Stub), AddressOf _LeftArmContracted_ComputeIsReadOnly, AddressOf _LeftArmContracted_Validate, AddressOf _LeftArmContracted_GetImplementationValue, AddressOf _LeftArmContracted_SetImplementationValue, AddressOf _LeftArmContracted_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RightThighRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("RightThighRelaxed", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _RightThighRelaxed_Stub), AddressOf _RightThighRelaxed_ComputeIsReadOnly, AddressOf _RightThighRelaxed_Validate, AddressOf _RightThighRelaxed_GetImplementationValue, AddressOf _RightThighRelaxed_SetImplementationValue, AddressOf _RightThighRelaxed_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RightThighContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("RightThighContracted", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _RightThighContracted_Stub), AddressOf _RightThighContracted_ComputeIsReadOnly, AddressOf _RightThighContracted_Validate, AddressOf _RightThighContracted_GetImplementationValue, AddressOf _RightThighContracted_SetImplementationValue, AddressOf _RightThighContracted_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeftThighRelaxed As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeftThighRelaxed", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeftThighRelaxed_Stub), AddressOf _LeftThighRelaxed_ComputeIsReadOnly, AddressOf _LeftThighRelaxed_Validate, AddressOf _LeftThighRelaxed_GetImplementationValue, AddressOf _LeftThighRelaxed_SetImplementationValue, AddressOf _LeftThighRelaxed_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeftThighContracted As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeftThighContracted", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeftThighContracted_Stub), AddressOf _LeftThighContracted_ComputeIsReadOnly, AddressOf _LeftThighContracted_Validate, AddressOf _LeftThighContracted_GetImplementationValue, AddressOf _LeftThighContracted_SetImplementationValue, AddressOf _LeftThighContracted_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Weight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("Weight", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _Weight_Stub), AddressOf _Weight_ComputeIsReadOnly, AddressOf _Weight_Validate, AddressOf _Weight_GetImplementationValue, AddressOf _Weight_SetImplementationValue, AddressOf _Weight_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FatMassWeight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("FatMassWeight", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _FatMassWeight_Stub), AddressOf _FatMassWeight_ComputeIsReadOnly, AddressOf _FatMassWeight_Validate, AddressOf _FatMassWeight_GetImplementationValue, AddressOf _FatMassWeight_SetImplementationValue, AddressOf _FatMassWeight_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly FatMassPercentage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("FatMassPercentage", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _FatMassPercentage_Stub), AddressOf _FatMassPercentage_ComputeIsReadOnly, AddressOf _FatMassPercentage_Validate, AddressOf _FatMassPercentage_GetImplementationValue, AddressOf _FatMassPercentage_SetImplementationValue, AddressOf _FatMassPercentage_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeanMuscleMassWeight As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeanMuscleMassWeight", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeanMuscleMassWeight_Stub), AddressOf _LeanMuscleMassWeight_ComputeIsReadOnly, AddressOf _LeanMuscleMassWeight_Validate, AddressOf _LeanMuscleMassWeight_GetImplementationValue, AddressOf _LeanMuscleMassWeight_SetImplementationValue, AddressOf _LeanMuscleMassWeight_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly LeanMuscleMassPercentage As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Entry("LeanMuscleMassPercentage", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data)(AddressOf _LeanMuscleMassPercentage_Stub), AddressOf _LeanMuscleMassPercentage_ComputeIsReadOnly, AddressOf _LeanMuscleMassPercentage_Validate, AddressOf _LeanMuscleMassPercentage_GetImplementationValue, AddressOf _LeanMuscleMassPercentage_SetImplementationValue, AddressOf _LeanMuscleMassPercentage_OnValueChanged)
            ''' <summary>
            ''' Audit entries pass Nothing in the set-callback position, so the framework receives
            ''' no callback for writing these values to ImplementationEntity.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly CreatedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Entry("CreatedBy", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf _CreatedBy_ComputeIsReadOnly, AddressOf _CreatedBy_Validate, AddressOf _CreatedBy_GetImplementationValue, Nothing, AddressOf _CreatedBy_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Created As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Entry("Created", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf _Created_ComputeIsReadOnly, AddressOf _Created_Validate, AddressOf _Created_GetImplementationValue, Nothing, AddressOf _Created_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly ModifiedBy As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Entry("ModifiedBy", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf _ModifiedBy_ComputeIsReadOnly, AddressOf _ModifiedBy_Validate, AddressOf _ModifiedBy_GetImplementationValue, Nothing, AddressOf _ModifiedBy_OnValueChanged)
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly Modified As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Entry("Modified", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf _Modified_ComputeIsReadOnly, AddressOf _Modified_Validate, AddressOf _Modified_GetImplementationValue, Nothing, AddressOf _Modified_OnValueChanged)
            ''' <summary>
            ''' RowVersion's entry includes a set callback, unlike the four audit entries before it.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly RowVersion As Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Byte()).Entry = New Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Byte()).Entry("RowVersion", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            ''' <summary>
            ''' Reference entries take eight arguments: the name, the stub, the read-only and
            ''' validate callbacks, then a core getter returning the raw implementation object, the
            ''' typed getter, the setter, a refresh callback and the change callback.
            ''' </summary>
            <System.Diagnostics.DebuggerBrowsable(System.Diagnostics.DebuggerBrowsableState.Never)> _
            Public Shared ReadOnly tbClientItem As Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem).Entry = New Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem).Entry("tbClientItem", New Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of Global.LightSwitchApplication.tbFitnessEvaluation, Global.LightSwitchApplication.tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem).Data)(AddressOf _tbClientItem_Stub), AddressOf _tbClientItem_ComputeIsReadOnly, AddressOf _tbClientItem_Validate, AddressOf _tbClientItem_GetCoreImplementationValue, AddressOf _tbClientItem_GetImplementationValue, AddressOf _tbClientItem_SetImplementationValue, AddressOf _tbClientItem_Refresh, AddressOf _tbClientItem_OnValueChanged)

            Public Sub New()
            End Sub

            ''' <summary>
            ''' Stub pattern: c is invoked with the details object, this property's slot on it, and
            ''' sf passed through untouched; every property below repeats this shape with its own
            ''' slot.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Integer).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' The result depends on nothing, not even e, so this callback never computes Id as
            ''' read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            ''' <summary>
            ''' Receives the entity and a results builder; adding nothing to r means Id contributes
            ''' no validation results from this class. Every Validate callback in this class is
            ''' empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' d.ImplementationEntity is the underlying object whose shape IImplementation defines;
            ''' this getter reads its Id with no conversion.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As Integer
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Stores v into the implementation object as given; the public Id setter reaches here
            ''' through the Id entry.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As Integer)
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty change callback, so changing Id triggers no follow-up work in this class.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _EvaluationDate_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Date).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._EvaluationDate, sf)
            End Sub

            Private Shared Function _EvaluationDate_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _EvaluationDate_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads back whatever the implementation holds; the ClearDateTimeKind step happens
            ''' only on the way in, with no counterpart on the way out.
            ''' </summary>
            Private Shared Function _EvaluationDate_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As Date
                Return d.ImplementationEntity.EvaluationDate
            End Function

            Private Shared Sub _EvaluationDate_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As Date)
                ' The only set callback in this class that transforms its argument before
                ' assignment; every other setter stores v exactly as received.
                d.ImplementationEntity.EvaluationDate = Global.Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass).ClearDateTimeKind(v)
            End Sub

            Private Shared Sub _EvaluationDate_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            ''' <summary>
            ''' Chest's stub uses the Nullable(Of Short) slot type; the seventeen measurement stubs
            ''' differ only in which field they pass.
            ''' </summary>
            Private Shared Sub _Chest_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Chest, sf)
            End Sub

            Private Shared Function _Chest_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Chest_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the implementation's Short? as is, Nothing included; the public Chest getter
            ''' receives it through EntityDetails.
            ''' </summary>
            Private Shared Function _Chest_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Chest
            End Function

            ''' <summary>
            ''' Nothing passes through unchanged, so clearing Chest on the entity clears it on the
            ''' implementation object too.
            ''' </summary>
            Private Shared Sub _Chest_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Chest = v
            End Sub

            Private Shared Sub _Chest_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _Waist_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Waist, sf)
            End Sub

            Private Shared Function _Waist_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Waist_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Waist_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Waist
            End Function

            Private Shared Sub _Waist_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Waist = v
            End Sub

            Private Shared Sub _Waist_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _Abdomen_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Abdomen, sf)
            End Sub

            Private Shared Function _Abdomen_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Abdomen_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Abdomen_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Abdomen
            End Function

            Private Shared Sub _Abdomen_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Abdomen = v
            End Sub

            Private Shared Sub _Abdomen_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _Hip_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Hip, sf)
            End Sub

            Private Shared Function _Hip_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Hip_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Hip_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Hip
            End Function

            Private Shared Sub _Hip_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Hip = v
            End Sub

            Private Shared Sub _Hip_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _RightArmRelaxed_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RightArmRelaxed, sf)
            End Sub

            Private Shared Function _RightArmRelaxed_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _RightArmRelaxed_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RightArmRelaxed_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.RightArmRelaxed
            End Function

            Private Shared Sub _RightArmRelaxed_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.RightArmRelaxed = v
            End Sub

            Private Shared Sub _RightArmRelaxed_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _RightArmContracted_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RightArmContracted, sf)
            End Sub

            Private Shared Function _RightArmContracted_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _RightArmContracted_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RightArmContracted_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.RightArmContracted
            End Function

            Private Shared Sub _RightArmContracted_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.RightArmContracted = v
            End Sub

            Private Shared Sub _RightArmContracted_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeftArmRelaxed_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeftArmRelaxed, sf)
            End Sub

            Private Shared Function _LeftArmRelaxed_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeftArmRelaxed_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeftArmRelaxed_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeftArmRelaxed
            End Function

            Private Shared Sub _LeftArmRelaxed_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeftArmRelaxed = v
            End Sub

            Private Shared Sub _LeftArmRelaxed_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeftArmContracted_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeftArmContracted, sf)
            End Sub

            Private Shared Function _LeftArmContracted_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeftArmContracted_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeftArmContracted_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeftArmContracted
            End Function

            Private Shared Sub _LeftArmContracted_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeftArmContracted = v
            End Sub

            Private Shared Sub _LeftArmContracted_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _RightThighRelaxed_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RightThighRelaxed, sf)
            End Sub

            Private Shared Function _RightThighRelaxed_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _RightThighRelaxed_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RightThighRelaxed_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.RightThighRelaxed
            End Function

            Private Shared Sub _RightThighRelaxed_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.RightThighRelaxed = v
            End Sub

            Private Shared Sub _RightThighRelaxed_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _RightThighContracted_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RightThighContracted, sf)
            End Sub

            Private Shared Function _RightThighContracted_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _RightThighContracted_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RightThighContracted_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.RightThighContracted
            End Function

            Private Shared Sub _RightThighContracted_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.RightThighContracted = v
            End Sub

            Private Shared Sub _RightThighContracted_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeftThighRelaxed_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeftThighRelaxed, sf)
            End Sub

            Private Shared Function _LeftThighRelaxed_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeftThighRelaxed_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeftThighRelaxed_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeftThighRelaxed
            End Function

            Private Shared Sub _LeftThighRelaxed_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeftThighRelaxed = v
            End Sub

            Private Shared Sub _LeftThighRelaxed_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeftThighContracted_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeftThighContracted, sf)
            End Sub

            Private Shared Function _LeftThighContracted_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeftThighContracted_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeftThighContracted_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeftThighContracted
            End Function

            Private Shared Sub _LeftThighContracted_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeftThighContracted = v
            End Sub

            Private Shared Sub _LeftThighContracted_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            ''' <summary>
            ''' Weight's callbacks repeat the Chest set with only the member names changed; altering
            ''' one measurement's behavior means editing its six callbacks and its entry together.
            ''' </summary>
            Private Shared Sub _Weight_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Weight, sf)
            End Sub

            Private Shared Function _Weight_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Weight_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Weight_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.Weight
            End Function

            Private Shared Sub _Weight_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.Weight = v
            End Sub

            Private Shared Sub _Weight_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _FatMassWeight_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FatMassWeight, sf)
            End Sub

            Private Shared Function _FatMassWeight_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _FatMassWeight_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _FatMassWeight_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.FatMassWeight
            End Function

            Private Shared Sub _FatMassWeight_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.FatMassWeight = v
            End Sub

            Private Shared Sub _FatMassWeight_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _FatMassPercentage_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._FatMassPercentage, sf)
            End Sub

            Private Shared Function _FatMassPercentage_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _FatMassPercentage_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _FatMassPercentage_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.FatMassPercentage
            End Function

            Private Shared Sub _FatMassPercentage_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.FatMassPercentage = v
            End Sub

            Private Shared Sub _FatMassPercentage_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeanMuscleMassWeight_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeanMuscleMassWeight, sf)
            End Sub

            Private Shared Function _LeanMuscleMassWeight_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeanMuscleMassWeight_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeanMuscleMassWeight_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeanMuscleMassWeight
            End Function

            Private Shared Sub _LeanMuscleMassWeight_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeanMuscleMassWeight = v
            End Sub

            Private Shared Sub _LeanMuscleMassWeight_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _LeanMuscleMassPercentage_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of Short)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._LeanMuscleMassPercentage, sf)
            End Sub

            Private Shared Function _LeanMuscleMassPercentage_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _LeanMuscleMassPercentage_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _LeanMuscleMassPercentage_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of Short)
                Return d.ImplementationEntity.LeanMuscleMassPercentage
            End Function

            Private Shared Sub _LeanMuscleMassPercentage_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As System.Nullable(Of Short))
                d.ImplementationEntity.LeanMuscleMassPercentage = v
            End Sub

            Private Shared Sub _LeanMuscleMassPercentage_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            ''' <summary>
            ''' CreatedBy has stub, read-only, validate, get and change callbacks but no setter,
            ''' matching the Nothing in its entry.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, String).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._CreatedBy, sf)
            End Sub

            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _CreatedBy_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Reads the ReadOnly CreatedBy member from the implementation; IImplementation offers
            ''' no setter it could pair with.
            ''' </summary>
            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As String
                Return d.ImplementationEntity.CreatedBy
            End Function

            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _Created_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Created, sf)
            End Sub

            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Created_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Created_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Created
            End Function

            Private Shared Sub _Created_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _ModifiedBy_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, String).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._ModifiedBy, sf)
            End Sub

            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As String
                Return d.ImplementationEntity.ModifiedBy
            End Function

            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            Private Shared Sub _Modified_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, System.Nullable(Of DateTimeOffset)).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._Modified, sf)
            End Sub

            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _Modified_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _Modified_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As System.Nullable(Of DateTimeOffset)
                Return d.ImplementationEntity.Modified
            End Function

            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            ''' <summary>
            ''' RowVersion's callbacks include a setter, so assigning RowVersion on the entity
            ''' writes the array through to ImplementationEntity.RowVersion.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Byte()).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._RowVersion, sf)
            End Sub

            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _RowVersion_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As Byte()
                Return d.ImplementationEntity.RowVersion
            End Function

            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As Byte())
                d.ImplementationEntity.RowVersion = v
            End Sub

            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub

            ''' <summary>
            ''' Same stub shape, but the slot is EntityReferenceProperty Data, which the reference
            ''' helpers in DetailsClass also receive directly.
            ''' </summary>
            Private Shared Sub _tbClientItem_Stub(ByVal c As Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbFitnessEvaluation.DetailsClass, Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass, Global.LightSwitchApplication.tbClientItem).Data), ByVal d As tbFitnessEvaluation.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._tbClientItem, sf)
            End Sub

            ''' <summary>
            ''' Returns False, so the link to tbClientItem is not computed as read-only here.
            ''' </summary>
            Private Shared Function _tbClientItem_ComputeIsReadOnly(ByVal e As tbFitnessEvaluation) As Boolean
                Return False
            End Function

            Private Shared Sub _tbClientItem_Validate(ByVal e As tbFitnessEvaluation, ByVal r As Microsoft.LightSwitch.EntityValidationResultsBuilder)
            End Sub

            ''' <summary>
            ''' Returns the raw related object as IEntityImplementation, the type IImplementation
            ''' declares for tbClientItem; the typed getter below converts it for public use.
            ''' </summary>
            Private Shared Function _tbClientItem_GetCoreImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.tbClientItem
            End Function

            Private Shared Function _tbClientItem_GetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass) As Global.LightSwitchApplication.tbClientItem
                ' The bare name tbClientItem here resolves to the shared entry field of
                ' PropertySetProperties, not to the entity type; it goes with this instance's
                ' reference slot to DetailsClass.GetImplementationValue, typed with tbClientItem
                ' and its DetailsClass.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.tbClientItem, Global.LightSwitchApplication.tbClientItem.DetailsClass)(tbClientItem, d._tbClientItem)
            End Function

            Private Shared Sub _tbClientItem_SetImplementationValue(ByVal d As tbFitnessEvaluation.DetailsClass, ByVal v As Global.LightSwitchApplication.tbClientItem)
                ' The helper supplies i and ev to the lambda, which only assigns ev to
                ' i.tbClientItem; the helper, given the entry, the slot and v, decides what ev is.
                d.SetImplementationValue(Of Global.LightSwitchApplication.tbClientItem, Global.LightSwitchApplication.tbClientItem.DetailsClass)(tbClientItem, d._tbClientItem, Sub(i, ev) i.tbClientItem = ev, v)
            End Sub

            ''' <summary>
            ''' Asks DetailsClass.RefreshNavigationProperty to refresh the reference using the
            ''' shared entry and this instance's slot; the entry bound this method as its refresh
            ''' callback.
            ''' </summary>
            Private Shared Sub _tbClientItem_Refresh(ByVal d As tbFitnessEvaluation.DetailsClass)
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.tbClientItem)(tbClientItem, d._tbClientItem)
            End Sub

            ''' <summary>
            ''' Empty change callback; switching the related tbClientItem triggers nothing further
            ''' in this class.
            ''' </summary>
            Private Shared Sub _tbClientItem_OnValueChanged(ByVal e As tbFitnessEvaluation)
            End Sub
        End Class

        ''' <summary>
        ''' Contract the underlying implementation object satisfies; every get and set callback
        ''' above reads or writes ImplementationEntity through these members.
        ''' </summary>
        Public Interface IImplementation
            Inherits Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Integer key, read and written by _Id_GetImplementationValue and
            ''' _Id_SetImplementationValue.
            ''' </summary>
            Property Id() As Integer

            ''' <summary>
            ''' The set callback writes here only after passing the value through ClearDateTimeKind.
            ''' </summary>
            Property EvaluationDate() As Date

            ''' <summary>
            ''' Seventeen Short? members follow, matching the entity's measurement properties one
            ''' for one.
            ''' </summary>
            Property Chest() As System.Nullable(Of Short)

            Property Waist() As System.Nullable(Of Short)

            Property Abdomen() As System.Nullable(Of Short)

            Property Hip() As System.Nullable(Of Short)

            Property RightArmRelaxed() As System.Nullable(Of Short)

            Property RightArmContracted() As System.Nullable(Of Short)

            Property LeftArmRelaxed() As System.Nullable(Of Short)

            Property LeftArmContracted() As System.Nullable(Of Short)

            Property RightThighRelaxed() As System.Nullable(Of Short)

            Property RightThighContracted() As System.Nullable(Of Short)

            Property LeftThighRelaxed() As System.Nullable(Of Short)

            Property LeftThighContracted() As System.Nullable(Of Short)

            Property Weight() As System.Nullable(Of Short)

            Property FatMassWeight() As System.Nullable(Of Short)

            Property FatMassPercentage() As System.Nullable(Of Short)

            Property LeanMuscleMassWeight() As System.Nullable(Of Short)

            Property LeanMuscleMassPercentage() As System.Nullable(Of Short)

            ''' <summary>
            ''' ReadOnly here, which matches the CreatedBy entry having no set callback: there is no
            ''' member setter for one to call.
            ''' </summary>
            ReadOnly Property CreatedBy() As String

            ReadOnly Property Created() As System.Nullable(Of DateTimeOffset)

            ReadOnly Property ModifiedBy() As String

            ReadOnly Property Modified() As System.Nullable(Of DateTimeOffset)

            ''' <summary>
            ''' Read-write in the contract, matching RowVersion's set callback.
            ''' </summary>
            Property RowVersion() As Byte()

            ''' <summary>
            ''' Declared as IEntityImplementation rather than tbClientItem, so the typed getter
            ''' converts the raw object through DetailsClass.GetImplementationValue.
            ''' </summary>
            Property tbClientItem() As Microsoft.LightSwitch.Internal.IEntityImplementation

        End Interface

    End Class

End Class
