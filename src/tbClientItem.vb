Option Strict Off
Option Explicit On

''' <summary>
''' Represents a tbClientItem entity.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
Public NotInheritable Class tbClientItem
    Inherits Global.Microsoft.LightSwitch.Framework.Base.EntityObject(Of tbClientItem, tbClientItem.DetailsClass)

#Region "Constructors"

    ''' <summary>
    ''' Initializes a new instance of the tbClientItem entity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New()
        ' Passes Nothing as the entity set, so this constructor supplies no set. DataWorkspace
        ' walks Details.EntitySet and needs a set to have been attached by then.
        Me.New(Nothing)
    End Sub

    ''' <summary>
    ''' Second constructor, and the one that actually builds the entity. __tbClientItem_CreateNew in
    ''' DetailsClass calls it with the set the framework supplies, and the parameterless constructor
    ''' calls it with Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Sub New(ByVal entitySet As Global.Microsoft.LightSwitch.Framework.EntitySet(Of tbClientItem))
        ' VB requires the base constructor call to be the first statement. The base EntityObject
        ' therefore holds the entity set before EntityDetails.Initialize sees this instance.
        MyBase.New(entitySet)
        ' Every getter and setter in this class passes Me to EntityDetails, so this call comes
        ' right after the base constructor and before any property is read or set.
        Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).Initialize(Me)
    End Sub

#End Region

#Region "Private Properties"

    ''' <summary>
    ''' Gets the Application object for this application.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property Application As Global.Microsoft.LightSwitch.IApplication(Of DataWorkspace)
        Get
            ' Returns Application.Current on every read; nothing is cached in this entity.
            Return Global.LightSwitchApplication.Application.Current
        End Get
    End Property

    ''' <summary>
    ''' Gets the containing data workspace.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private ReadOnly Property DataWorkspace As DataWorkspace
        Get
            ' Walks from the entity set to its data service and then to that service's workspace.
            ' DirectCast throws InvalidCastException if that workspace is not this application's
            ' DataWorkspace type, rather than yielding Nothing.
            Return DirectCast(Me.Details.EntitySet.Details.DataService.Details.DataWorkspace, DataWorkspace)
        End Get
    End Property

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Gets or sets the value of the Id property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Id As Integer
        Get
            ' Id holds no backing field on this class. The value is fetched through EntityDetails
            ' using the shared Id entry, which was built with the _Id_ delegates in
            ' PropertySetProperties.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Integer)(Me, tbClientItem.DetailsClass.PropertySetProperties.Id)
        End Get
        Set(value As Integer)
            ' Writes go through the same shared Id entry as the getter. That entry's set delegate,
            ' _Id_SetImplementationValue, stores v unchanged, so an Integer such as 2147483647
            ' arrives as given.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Integer)(Me, tbClientItem.DetailsClass.PropertySetProperties.Id, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the Name property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Name As String
        Get
            ' Returns whatever string the Name entry yields. Nothing in this class turns Nothing
            ' into an empty string, so callers must handle both.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Name)
        End Get
        Set(value As String)
            ' Name accepts any string, including Nothing and "", because _Name_Validate adds no
            ' results and _Name_SetImplementationValue copies v straight across.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Name, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the Sex property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Sex As String
        Get
            ' Reads Sex through its own shared entry. The value is free text; no list of allowed
            ' values is checked anywhere in this class.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Sex)
        End Get
        Set(value As String)
            ' Stores Sex through the Sex entry. Because _Sex_Validate is empty, a value like "x"
            ' is accepted as readily as any other.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Sex, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the BirthDate property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property BirthDate As Date
        Get
            ' Typed as a non-nullable Date, so this getter can never return Nothing.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Date)(Me, tbClientItem.DetailsClass.PropertySetProperties.BirthDate)
        End Get
        Set(value As Date)
            ' BirthDate's entry routes this write to _BirthDate_SetImplementationValue. That
            ' method passes the value through TruncateDate, so a read after this set may not
            ' return exactly what was assigned.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Date)(Me, tbClientItem.DetailsClass.PropertySetProperties.BirthDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the Height property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Height As Short
        Get
            ' Returns the Short kept by the Height entry. Values are limited only by the Short
            ' range, since no Height rule is added to the validation results.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Short)(Me, tbClientItem.DetailsClass.PropertySetProperties.Height)
        End Get
        Set(value As Short)
            ' Height is a Short, so it holds values from −32768 to 32767, and 175 fits. With
            ' Option Strict Off, an Integer variable holding 40000 can be passed here, and the
            ' narrowing conversion throws OverflowException at run time unless overflow checks are
            ' turned off.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Short)(Me, tbClientItem.DetailsClass.PropertySetProperties.Height, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the EmailAddress property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property EmailAddress As String
        Get
            ' EmailAddress is read back as stored. No normalising, such as trimming or
            ' lower-casing, happens on either the read or the write path in this class.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.EmailAddress)
        End Get
        Set(value As String)
            ' The EmailAddress entry's set delegate copies the string unchanged, so "  A@B  " is
            ' stored with its spaces and capitals.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.EmailAddress, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the PhoneNumber1 property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property PhoneNumber1 As String
        Get
            ' First phone number, read through its own entry. It is independent of PhoneNumber2;
            ' neither is required or compared to the other here.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber1)
        End Get
        Set(value As String)
            ' Stores PhoneNumber1 as a plain string. Digits, spaces and symbols are all kept as
            ' typed, since no format check runs.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber1, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the PhoneNumber2 property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property PhoneNumber2 As String
        Get
            ' Reads PhoneNumber2 through the PhoneNumber2 entry, the same path as PhoneNumber1 but
            ' with separate storage.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber2)
        End Get
        Set(value As String)
            ' Writes PhoneNumber2. Assigning the same number as PhoneNumber1 is allowed, since no
            ' duplicate check exists in this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber2, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the JobOrPosition property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property JobOrPosition As String
        Get
            ' Reads JobOrPosition through its entry; the value is an unconstrained string.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.JobOrPosition)
        End Get
        Set(value As String)
            ' Writes JobOrPosition through its entry, whose set delegate copies v to the
            ' implementation entity without change.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.JobOrPosition, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the Address property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Address As String
        Get
            ' Reads the street address string. City is held separately, and nothing here combines
            ' or cross-checks the two.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Address)
        End Get
        Set(value As String)
            ' Stores Address unchanged. An empty or Nothing value passes, since _Address_Validate
            ' adds nothing.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Address, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the City property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property City As String
        Get
            ' Reads City through its own entry. It is free text rather than a lookup to another
            ' entity.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.City)
        End Get
        Set(value As String)
            ' Stores City as given through the City entry's set delegate.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.City, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the BINumber property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property BINumber As String
        Get
            ' Reads BINumber as a String. Leading zeros survive because the value is never
            ' converted to a number.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.BINumber)
        End Get
        Set(value As String)
            ' Writes BINumber unchanged. No length or checksum rule is applied in this class.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.BINumber, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the TaxNumber property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property TaxNumber As String
        Get
            ' Reads TaxNumber as a String through its entry, so any format the caller used is
            ' kept.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.TaxNumber)
        End Get
        Set(value As String)
            ' Stores TaxNumber through the TaxNumber entry. Its set delegate performs no
            ' validation or conversion.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.TaxNumber, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the ExperienceDate property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property ExperienceDate As Date
        Get
            ' Non-nullable Date like BirthDate, and also truncated on the way in by
            ' _ExperienceDate_SetImplementationValue.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Date)(Me, tbClientItem.DetailsClass.PropertySetProperties.ExperienceDate)
        End Get
        Set(value As Date)
            ' The ExperienceDate entry sends this write to _ExperienceDate_SetImplementationValue.
            ' That method applies TruncateDate before storing, just as the BirthDate path does.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Date)(Me, tbClientItem.DetailsClass.PropertySetProperties.ExperienceDate, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the HasSubscribed property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property HasSubscribed As String
        Get
            ' Stored as a String, not a Boolean. No allowed set of values is enforced in this
            ' class.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.HasSubscribed)
        End Get
        Set(value As String)
            ' Stores the HasSubscribed string as given. "Yes", "1" and "" are all accepted, since
            ' nothing compares the value to a fixed set.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.HasSubscribed, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the UnderwareSize property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property UnderwareSize As String
        Get
            ' Reads UnderwareSize as a String, so size labels and numbers are both kept as text.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.UnderwareSize)
        End Get
        Set(value As String)
            ' Writes UnderwareSize unchanged through its entry; no list of sizes is enforced here.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.UnderwareSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the VestSize property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property VestSize As String
        Get
            ' Reads VestSize through its own entry, as free text.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.VestSize)
        End Get
        Set(value As String)
            ' Stores VestSize through the VestSize entry without any check.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.VestSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the ElectrodeGluteoSize property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property ElectrodeGluteoSize As String
        Get
            ' Reads ElectrodeGluteoSize as a String through its entry.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeGluteoSize)
        End Get
        Set(value As String)
            ' Writes ElectrodeGluteoSize unchanged; its validate delegate adds no results.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeGluteoSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the ElectrodeLegsSize property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property ElectrodeLegsSize As String
        Get
            ' Reads ElectrodeLegsSize through its entry. The value is kept apart from the other
            ' electrode sizes.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeLegsSize)
        End Get
        Set(value As String)
            ' Stores ElectrodeLegsSize as given through the entry's set delegate.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeLegsSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the ElectrodeArmsSize property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property ElectrodeArmsSize As String
        Get
            ' Reads ElectrodeArmsSize through its own entry, as free text.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeArmsSize)
        End Get
        Set(value As String)
            ' Writes ElectrodeArmsSize unchanged; nothing ties it to the other size fields.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ElectrodeArmsSize, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets or sets the value of the Observations property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property Observations As String
        Get
            ' Reads the Observations text. No length limit is applied in this class, so long notes
            ' come back whole.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Observations)
        End Get
        Set(value As String)
            ' Stores Observations through its entry, copying the string with no trimming or length
            ' check.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.Observations, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets the value of the CreatedBy property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property CreatedBy As String
        Get
            ' Read-only on this class. The CreatedBy entry was registered with Nothing for its set
            ' delegate, so there is no write path to the implementation entity from here.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Returns the PersonInfo for the CreatedBy property value.
    ''' </summary>
    Public ReadOnly Property CreatedByInfo As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' The factory is fetched anew on every read.
            ' Passes the stored CreatedBy string as it is. What comes back for Nothing or an
            ' unknown name is decided by ResolvePerson, not here.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.CreatedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the value of the Created property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property Created As Global.System.Nullable(Of DateTimeOffset)
        Get
            ' Nullable, so callers must handle a value whose HasValue is False. This property has
            ' no setter.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Global.System.Nullable(Of DateTimeOffset))(Me, tbClientItem.DetailsClass.PropertySetProperties.Created)
        End Get
    End Property

    ''' <summary>
    ''' Gets the value of the ModifiedBy property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property ModifiedBy As String
        Get
            ' Read-only like CreatedBy. ModifiedByInfo resolves this same string into a
            ' PersonInfo.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of String)(Me, tbClientItem.DetailsClass.PropertySetProperties.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Returns the PersonInfo for the ModifiedBy property value.
    ''' </summary>
    Public ReadOnly Property ModifiedByInfo As Global.Microsoft.LightSwitch.Framework.Server.PersonInfo
        Get
            ' Resolves the stored ModifiedBy string as it is, with no check here for Nothing.
            Return Global.LightSwitchApplication.Application.Current.GetPersonInfoFactory().ResolvePerson(Me.ModifiedBy)
        End Get
    End Property

    ''' <summary>
    ''' Gets the value of the Modified property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property Modified As Global.System.Nullable(Of DateTimeOffset)
        Get
            ' Nullable and read-only like Created. It is filled only from the implementation
            ' entity through _Modified_GetImplementationValue.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Global.System.Nullable(Of DateTimeOffset))(Me, tbClientItem.DetailsClass.PropertySetProperties.Modified)
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets the value of the RowVersion property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>
    Public Property RowVersion As Byte()
        Get
            ' Hidden from normal member lists by EditorBrowsableState.Advanced, but still
            ' settable, unlike the four audit properties above.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Byte())(Me, tbClientItem.DetailsClass.PropertySetProperties.RowVersion)
        End Get
        Set(value As Byte())
            ' Writes RowVersion through its entry. Unlike the four audit values, this entry has a
            ' set delegate, _RowVersion_SetImplementationValue.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Byte())(Me, tbClientItem.DetailsClass.PropertySetProperties.RowVersion, value)
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' Gets or sets the value of the tbMediaChannel property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property tbMediaChannel As tbMediaChannel
        Get
            ' Reads through EntityDetails and the tbMediaChannel entry, which leads to
            ' _tbMediaChannel_GetImplementationValue for the typed value.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of Global.LightSwitchApplication.tbMediaChannel)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbMediaChannel)
        End Get
        Set(value As tbMediaChannel)
            ' Assigning a channel goes through the tbMediaChannel entry to
            ' _tbMediaChannel_SetImplementationValue. There, DetailsClass.SetImplementationValue
            ' applies the lambda that writes the implementation-side reference.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of Global.LightSwitchApplication.tbMediaChannel)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbMediaChannel, value)
        End Set
    End Property

    ''' <summary>
    ''' Gets the tbClientObjectivesCollection collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientObjectivesCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of tbClientObjective)
        Get
            ' Read-only: the collection is fetched through EntityDetails on every read, and this
            ' property offers no way to replace it.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of tbClientObjective)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientObjectivesCollection)
        End Get
    End Property

    ''' <summary>
    ''' Gets a query over the tbClientObjectivesCollection collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientObjectivesCollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of tbClientObjective)
        Get
            ' Uses GetQuery with the same PropertySetProperties entry as
            ' tbClientObjectivesCollection, so the collection and the query describe one relation.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetQuery(Of tbClientObjective)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientObjectivesCollection)
        End Get
    End Property

    ''' <summary>
    ''' Gets the tbFitnessEvaluations collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbFitnessEvaluations As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of tbFitnessEvaluation)
        Get
            ' Returns the fitness evaluations linked to this client. The collection comes from
            ' EntityDetails through the tbFitnessEvaluations entry, whose delegates are the
            ' _tbFitnessEvaluations_ methods.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of tbFitnessEvaluation)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbFitnessEvaluations)
        End Get
    End Property

    ''' <summary>
    ''' Gets a query over the tbFitnessEvaluations collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbFitnessEvaluationsQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of tbFitnessEvaluation)
        Get
            ' Same entry as tbFitnessEvaluations, so the query and the collection describe one
            ' relation.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetQuery(Of tbFitnessEvaluation)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbFitnessEvaluations)
        End Get
    End Property

    ''' <summary>
    ''' Gets the tbClientMihaLevelsCollection collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientMihaLevelsCollection As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of tbClientMihaLevel)
        Get
            ' Returns the linked tbClientMihaLevel entities through the
            ' tbClientMihaLevelsCollection entry. There is no setter, so callers work with the
            ' returned collection rather than replacing it.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of tbClientMihaLevel)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientMihaLevelsCollection)
        End Get
    End Property

    ''' <summary>
    ''' Gets a query over the tbClientMihaLevelsCollection collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientMihaLevelsCollectionQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of tbClientMihaLevel)
        Get
            ' Same entry as tbClientMihaLevelsCollection.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetQuery(Of tbClientMihaLevel)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientMihaLevelsCollection)
        End Get
    End Property

    ''' <summary>
    ''' Gets the tbClientPayments collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientPayments As Global.Microsoft.LightSwitch.Framework.EntityCollection(Of tbClientPayment)
        Get
            ' Returns this client's payments through the tbClientPayments entry. Like the other
            ' collections, it has a matching Query property over the same entry.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of tbClientPayment)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientPayments)
        End Get
    End Property

    ''' <summary>
    ''' Gets a query over the tbClientPayments collection.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public ReadOnly Property tbClientPaymentsQuery As Global.Microsoft.LightSwitch.IDataServiceQueryable(Of tbClientPayment)
        Get
            ' Same entry as tbClientPayments.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetQuery(Of tbClientPayment)(Me, tbClientItem.DetailsClass.PropertySetProperties.tbClientPayments)
        End Get
    End Property

    ''' <summary>
    ''' Gets or sets the value of the PreferredService property.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Public Property PreferredService As tbSaleService
        Get
            ' Typed as tbSaleService although the property is named PreferredService. The entry
            ' and stubs use the PreferredService name throughout.
            Return Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).GetValue(Of tbSaleService)(Me, tbClientItem.DetailsClass.PropertySetProperties.PreferredService)
        End Get
        Set(value As tbSaleService)
            ' Assigning a tbSaleService goes through the PreferredService entry to
            ' _PreferredService_SetImplementationValue. That method follows the same lambda-based
            ' write as tbMediaChannel.
            Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).SetValue(Of tbSaleService)(Me, tbClientItem.DetailsClass.PropertySetProperties.PreferredService, value)
        End Set
    End Property

#End Region

#Region "Details Class"

    ''' <summary>
    ''' Provides access to details and infrastructure for the tbClientItem entity.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
    Public NotInheritable Class DetailsClass
        Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass, tbClientItem.DetailsClass.IImplementation, tbClientItem.DetailsClass.PropertySet, Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of tbClientItem, tbClientItem.DetailsClass), Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of tbClientItem, tbClientItem.DetailsClass))

        ''' <summary>
        ''' Shared, so one Entry serves every tbClientItem. It is assigned once, in the shared
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private Shared ReadOnly __tbClientItemEntry As Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).Entry
        ''' <summary>
        ''' One Data field per property. These fields are reached through the PropertySetProperties
        ''' methods, which pick each field by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Integer).Data
        ''' <summary>
        ''' Per-instance storage for Name. Only _Name_Stub hands it out, so a rename must change the
        ''' field and that stub together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Sex. It is exposed to the framework only through _Sex_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Sex As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for BirthDate. Its Date type must match the Date used in the BirthDate entry and
        ''' stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _BirthDate As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date).Data
        ''' <summary>
        ''' Storage for Height. Short here must agree with the Short in the Height entry, the
        ''' PropertySet accessor and IImplementation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Height As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Short).Data
        ''' <summary>
        ''' Storage for EmailAddress, reached through _EmailAddress_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _EmailAddress As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for PhoneNumber1. It is kept separate from PhoneNumber2's field, and each has
        ''' its own stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _PhoneNumber1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for PhoneNumber2, handed out by _PhoneNumber2_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _PhoneNumber2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for JobOrPosition, reached only via _JobOrPosition_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _JobOrPosition As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Address, exposed through _Address_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Address As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for City, exposed through _City_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _City As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for BINumber, exposed through _BINumber_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _BINumber As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for TaxNumber, exposed through _TaxNumber_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _TaxNumber As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for ExperienceDate. It is typed Date like _BirthDate, the other field whose
        ''' setter truncates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ExperienceDate As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date).Data
        ''' <summary>
        ''' Storage for HasSubscribed. It is typed String, in line with the public property and
        ''' IImplementation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _HasSubscribed As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for UnderwareSize, handed out by _UnderwareSize_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _UnderwareSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for VestSize, handed out by _VestSize_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _VestSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for ElectrodeGluteoSize, handed out by its stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ElectrodeGluteoSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for ElectrodeLegsSize, handed out by its stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ElectrodeLegsSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for ElectrodeArmsSize, handed out by its stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ElectrodeArmsSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Observations, handed out by _Observations_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Observations As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for CreatedBy. Its entry has no set delegate, so only the stub and getter paths
        ''' touch it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _CreatedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Created. It uses Nullable(Of DateTimeOffset), so an unset value is
        ''' represented rather than forced to a default date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Created As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data
        ''' <summary>
        ''' Storage for ModifiedBy. It is read-only in the same way as _CreatedBy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _ModifiedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Data
        ''' <summary>
        ''' Storage for Modified, a Nullable(Of DateTimeOffset) like _Created.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _Modified As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data
        ''' <summary>
        ''' Storage for RowVersion as a Byte array, handed out by _RowVersion_Stub.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Byte()).Data
        ''' <summary>
        ''' Reference storage for the media channel. It uses EntityReferenceProperty Data rather
        ''' than EntityStorageProperty Data, and it is the field passed to GetImplementationValue,
        ''' SetImplementationValue and RefreshNavigationProperty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbMediaChannel As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.LightSwitchApplication.tbMediaChannel).Data
        ''' <summary>
        ''' Collection storage for the objectives. It is passed to GetReferencedEntities in
        ''' _tbClientObjectivesCollection_GetReferencedEntities.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientObjectivesCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientObjective).Data
        ''' <summary>
        ''' Collection storage for the fitness evaluations, used by
        ''' _tbFitnessEvaluations_GetReferencedEntities.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbFitnessEvaluations As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbFitnessEvaluation).Data
        ''' <summary>
        ''' Collection storage for the tbClientMihaLevel items, used by its GetReferencedEntities
        ''' method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientMihaLevelsCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientMihaLevel).Data
        ''' <summary>
        ''' Collection storage for the payments, used by _tbClientPayments_GetReferencedEntities.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _tbClientPayments As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientPayment).Data
        ''' <summary>
        ''' Reference storage for PreferredService. The same field goes to the getter, setter and
        ''' refresh methods, which keeps all three on one storage slot.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
        Private _PreferredService As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, tbSaleService).Data

        ''' <summary>
        ''' Shared constructor. The runtime runs it once, before the first instance of DetailsClass
        ''' is created or its first shared member is used, so __tbClientItemEntry is set before any
        ''' entity needs it.
        ''' </summary>
        Shared Sub New()
            ' The three delegates registered here are the only creation, post-creation and
            ' allow-save-with-errors hooks this entity gives the framework. One Entry serves every
            ' tbClientItem.
            __tbClientItemEntry = New Global.Microsoft.LightSwitch.Details.Framework.Base.EntityDetails(Of tbClientItem, tbClientItem.DetailsClass).Entry(AddressOf __tbClientItem_CreateNew, AddressOf __tbClientItem_Created, AddressOf __tbClientItem_AllowSaveWithErrors)
            ' Reading one shared field of PropertySetProperties makes that class set up all its
            ' shared Entry fields inside this shared constructor, so they exist once DetailsClass
            ' is ready. The local variable is never used again.
            Dim initializer As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Integer).Entry = tbClientItem.DetailsClass.PropertySetProperties.Id
        End Sub

        ''' <summary>
        ''' Builds the entity through the one-argument constructor, so the new instance is tied to
        ''' es from the start.
        ''' </summary>
        Private Shared Function __tbClientItem_CreateNew(ByVal es As Global.Microsoft.LightSwitch.Framework.EntitySet(Of tbClientItem)) As tbClientItem
            ' Goes through the one-argument constructor, so EntityDetails.Initialize runs on the
            ' new instance before it is returned.
            Return New tbClientItem(es)
        End Function

        ''' <summary>
        ''' Empty, so this callback sets no default values on a newly created client.
        ''' </summary>
        Private Shared Sub __tbClientItem_Created(ByVal e As tbClientItem)
        End Sub

        ''' <summary>
        ''' Returns False for every entity, whatever its state. This is the answer the Entry
        ''' receives through the allow-save-with-errors delegate registered in the shared
        ''' constructor.
        ''' </summary>
        Private Shared Function __tbClientItem_AllowSaveWithErrors(ByVal e As tbClientItem) As Boolean
            ' The parameter e is never read, so the result cannot depend on the entity's contents
            ' or errors.
            Return False
        End Function

        ''' <summary>
        ''' Exposes the tbClientItem entity's commands.
        ''' </summary>
        Public Shadows ReadOnly Property Commands As Global.Microsoft.LightSwitch.Details.Framework.EntityCommandSet(Of tbClientItem, tbClientItem.DetailsClass)
            Get
                ' Shadows hides the base member with this typed version. Code holding a base-typed
                ' reference still gets the base property.
                Return MyBase.Commands
            End Get
        End Property

        ''' <summary>
        ''' Exposes the tbClientItem entity's methods.
        ''' </summary>
        Public Shadows ReadOnly Property Methods As Global.Microsoft.LightSwitch.Details.Framework.EntityMethodSet(Of tbClientItem, tbClientItem.DetailsClass)
            Get
                ' Same Shadows rule as Commands: the typed method set is seen only through a
                ' DetailsClass reference.
                Return MyBase.Methods
            End Get
        End Property

        ''' <summary>
        ''' Exposes the tbClientItem entity's properties.
        ''' </summary>
        Public Shadows ReadOnly Property Properties As tbClientItem.DetailsClass.PropertySet
            Get
                ' Same Shadows rule; code reading Properties through the base type gets the
                ' untyped base set.
                Return MyBase.Properties
            End Get
        End Property

        ''' <summary>
        ''' Exposes the tbClientItem entity's properties.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
        Public NotInheritable Class PropertySet
            Inherits Global.Microsoft.LightSwitch.Details.Framework.Base.EntityPropertySet(Of tbClientItem, tbClientItem.DetailsClass)

#Region "Primitive Properties"

            ''' <summary>
            ''' Exposes the Id property details.
            ''' </summary>
            Public ReadOnly Property Id As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Integer)
                Get
                    ' TryCast yields Nothing instead of throwing when the stored item is not of
                    ' this type. A mismatched entry therefore shows up as Nothing, not as an
                    ' exception. Every member of PropertySet works the same way.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Id), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Integer))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Name property details.
            ''' </summary>
            Public ReadOnly Property Name As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches the Name details item using the shared Name entry as the key. The
                    ' String type argument matches the one the entry was built with.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Name), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Sex property details.
            ''' </summary>
            Public ReadOnly Property Sex As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Same lookup for Sex, keyed by the Sex entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Sex), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the BirthDate property details.
            ''' </summary>
            Public ReadOnly Property BirthDate As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date)
                Get
                    ' Fetches BirthDate's details item. The cast target uses Date, matching the
                    ' BirthDate entry's type.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.BirthDate), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Height property details.
            ''' </summary>
            Public ReadOnly Property Height As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Short)
                Get
                    ' Fetches Height's details item. The cast uses Short; a different numeric type
                    ' here would make TryCast return Nothing.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Height), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Short))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the EmailAddress property details.
            ''' </summary>
            Public ReadOnly Property EmailAddress As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches EmailAddress's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.EmailAddress), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the PhoneNumber1 property details.
            ''' </summary>
            Public ReadOnly Property PhoneNumber1 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches PhoneNumber1's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber1), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the PhoneNumber2 property details.
            ''' </summary>
            Public ReadOnly Property PhoneNumber2 As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches PhoneNumber2's details item. It uses its own entry, so the two phone
                    ' properties never share details.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.PhoneNumber2), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the JobOrPosition property details.
            ''' </summary>
            Public ReadOnly Property JobOrPosition As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches JobOrPosition's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.JobOrPosition), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Address property details.
            ''' </summary>
            Public ReadOnly Property Address As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches Address's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Address), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the City property details.
            ''' </summary>
            Public ReadOnly Property City As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches City's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.City), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the BINumber property details.
            ''' </summary>
            Public ReadOnly Property BINumber As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches BINumber's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.BINumber), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the TaxNumber property details.
            ''' </summary>
            Public ReadOnly Property TaxNumber As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches TaxNumber's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.TaxNumber), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the ExperienceDate property details.
            ''' </summary>
            Public ReadOnly Property ExperienceDate As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date)
                Get
                    ' Fetches ExperienceDate's details item, cast with Date as in its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.ExperienceDate), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the HasSubscribed property details.
            ''' </summary>
            Public ReadOnly Property HasSubscribed As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches HasSubscribed's details item, cast with String, the type
                    ' HasSubscribed is stored as.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.HasSubscribed), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the UnderwareSize property details.
            ''' </summary>
            Public ReadOnly Property UnderwareSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches UnderwareSize's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.UnderwareSize), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the VestSize property details.
            ''' </summary>
            Public ReadOnly Property VestSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches VestSize's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.VestSize), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the ElectrodeGluteoSize property details.
            ''' </summary>
            Public ReadOnly Property ElectrodeGluteoSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches ElectrodeGluteoSize's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.ElectrodeGluteoSize), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the ElectrodeLegsSize property details.
            ''' </summary>
            Public ReadOnly Property ElectrodeLegsSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches ElectrodeLegsSize's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.ElectrodeLegsSize), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the ElectrodeArmsSize property details.
            ''' </summary>
            Public ReadOnly Property ElectrodeArmsSize As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches ElectrodeArmsSize's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.ElectrodeArmsSize), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Observations property details.
            ''' </summary>
            Public ReadOnly Property Observations As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches Observations' details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Observations), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the CreatedBy property details.
            ''' </summary>
            Public ReadOnly Property CreatedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches CreatedBy's details item. The details object is still available even
                    ' though the entity property has no setter.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.CreatedBy), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Created property details.
            ''' </summary>
            Public ReadOnly Property Created As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset))
                Get
                    ' Fetches Created's details item, cast with Nullable(Of DateTimeOffset) as in
                    ' the Created entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Created), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the ModifiedBy property details.
            ''' </summary>
            Public ReadOnly Property ModifiedBy As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String)
                Get
                    ' Fetches ModifiedBy's details item by its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.ModifiedBy), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the Modified property details.
            ''' </summary>
            Public ReadOnly Property Modified As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset))
                Get
                    ' Fetches Modified's details item, with the same nullable type as Created.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.Modified), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the RowVersion property details.
            ''' </summary>
            Public ReadOnly Property RowVersion As Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Byte())
                Get
                    ' Fetches RowVersion's details item, cast with Byte() as in its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.RowVersion), Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Byte()))
                End Get
            End Property

#End Region

#Region "Navigation Properties"

            ''' <summary>
            ''' Exposes the tbMediaChannel property details.
            ''' </summary>
            Public ReadOnly Property tbMediaChannel As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.LightSwitchApplication.tbMediaChannel)
                Get
                    ' Reference property details for the media channel. The cast is to
                    ' EntityReferenceProperty, not EntityStorageProperty, matching how the
                    ' tbMediaChannel entry was built.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.tbMediaChannel), Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.LightSwitchApplication.tbMediaChannel))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the tbClientObjectivesCollection property details.
            ''' </summary>
            Public ReadOnly Property tbClientObjectivesCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientObjective)
                Get
                    ' Collection details for the objectives, cast to EntityCollectionProperty to
                    ' match its three-delegate entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.tbClientObjectivesCollection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientObjective))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the tbFitnessEvaluations property details.
            ''' </summary>
            Public ReadOnly Property tbFitnessEvaluations As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbFitnessEvaluation)
                Get
                    ' Collection details for the fitness evaluations, keyed by the
                    ' tbFitnessEvaluations entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.tbFitnessEvaluations), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbFitnessEvaluation))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the tbClientMihaLevelsCollection property details.
            ''' </summary>
            Public ReadOnly Property tbClientMihaLevelsCollection As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientMihaLevel)
                Get
                    ' Collection details for the tbClientMihaLevel items, keyed by their
                    ' collection entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.tbClientMihaLevelsCollection), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientMihaLevel))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the tbClientPayments property details.
            ''' </summary>
            Public ReadOnly Property tbClientPayments As Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientPayment)
                Get
                    ' Collection details for the payments, keyed by the tbClientPayments entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.tbClientPayments), Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientPayment))
                End Get
            End Property

            ''' <summary>
            ''' Exposes the PreferredService property details.
            ''' </summary>
            Public ReadOnly Property PreferredService As Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, tbSaleService)
                Get
                    ' Reference details for PreferredService, cast with tbSaleService as the
                    ' target type, as in its entry.
                    Return TryCast(MyBase.GetItem(tbClientItem.DetailsClass.PropertySetProperties.PreferredService), Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, tbSaleService))
                End Get
            End Property

#End Region

        End Class

        ''' <summary>
        ''' Friend, so these shared Entry fields are visible only inside this assembly.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>
        Friend Class PropertySetProperties

            ''' <summary>
            ''' The string is the name the Entry is registered under, and the delegates tie it to
            ''' the _Id_ methods below. The string, the _Id_ method names and the _Id field belong
            ''' together when a property is renamed.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Id As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Integer).Entry("Id", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Integer).Data)(AddressOf _Id_Stub), AddressOf _Id_ComputeIsReadOnly, AddressOf _Id_Validate, AddressOf _Id_GetImplementationValue, AddressOf _Id_SetImplementationValue, AddressOf _Id_OnValueChanged)
            ''' <summary>
            ''' Registered under "Name". The delegates follow the fixed order stub, read-only check,
            ''' validate, get, set and on-changed, and every storage entry in this class keeps that
            ''' order.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Name As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("Name", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _Name_Stub), AddressOf _Name_ComputeIsReadOnly, AddressOf _Name_Validate, AddressOf _Name_GetImplementationValue, AddressOf _Name_SetImplementationValue, AddressOf _Name_OnValueChanged)
            ''' <summary>
            ''' Entry for Sex. The string "Sex" and the _Sex_ delegates must stay in step with the
            ''' public Sex property.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Sex As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("Sex", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _Sex_Stub), AddressOf _Sex_ComputeIsReadOnly, AddressOf _Sex_Validate, AddressOf _Sex_GetImplementationValue, AddressOf _Sex_SetImplementationValue, AddressOf _Sex_OnValueChanged)
            ''' <summary>
            ''' Entry for BirthDate, built with Date throughout. Its set delegate is the one that
            ''' truncates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly BirthDate As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date).Entry("BirthDate", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Date).Data)(AddressOf _BirthDate_Stub), AddressOf _BirthDate_ComputeIsReadOnly, AddressOf _BirthDate_Validate, AddressOf _BirthDate_GetImplementationValue, AddressOf _BirthDate_SetImplementationValue, AddressOf _BirthDate_OnValueChanged)
            ''' <summary>
            ''' Entry for Height. Short appears in the Entry type, in the DetailsStub Data type and
            ''' in the _Height_ method signatures, and all three must match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Height As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Short).Entry("Height", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Short).Data)(AddressOf _Height_Stub), AddressOf _Height_ComputeIsReadOnly, AddressOf _Height_Validate, AddressOf _Height_GetImplementationValue, AddressOf _Height_SetImplementationValue, AddressOf _Height_OnValueChanged)
            ''' <summary>
            ''' Entry for EmailAddress with its six _EmailAddress_ delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly EmailAddress As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("EmailAddress", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _EmailAddress_Stub), AddressOf _EmailAddress_ComputeIsReadOnly, AddressOf _EmailAddress_Validate, AddressOf _EmailAddress_GetImplementationValue, AddressOf _EmailAddress_SetImplementationValue, AddressOf _EmailAddress_OnValueChanged)
            ''' <summary>
            ''' Entry for PhoneNumber1. Its delegates are distinct from PhoneNumber2's, although the
            ''' bodies match.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PhoneNumber1 As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("PhoneNumber1", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _PhoneNumber1_Stub), AddressOf _PhoneNumber1_ComputeIsReadOnly, AddressOf _PhoneNumber1_Validate, AddressOf _PhoneNumber1_GetImplementationValue, AddressOf _PhoneNumber1_SetImplementationValue, AddressOf _PhoneNumber1_OnValueChanged)
            ''' <summary>
            ''' Entry for PhoneNumber2 with its own _PhoneNumber2_ delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PhoneNumber2 As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("PhoneNumber2", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _PhoneNumber2_Stub), AddressOf _PhoneNumber2_ComputeIsReadOnly, AddressOf _PhoneNumber2_Validate, AddressOf _PhoneNumber2_GetImplementationValue, AddressOf _PhoneNumber2_SetImplementationValue, AddressOf _PhoneNumber2_OnValueChanged)
            ''' <summary>
            ''' Entry for JobOrPosition with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly JobOrPosition As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("JobOrPosition", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _JobOrPosition_Stub), AddressOf _JobOrPosition_ComputeIsReadOnly, AddressOf _JobOrPosition_Validate, AddressOf _JobOrPosition_GetImplementationValue, AddressOf _JobOrPosition_SetImplementationValue, AddressOf _JobOrPosition_OnValueChanged)
            ''' <summary>
            ''' Entry for Address with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Address As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("Address", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _Address_Stub), AddressOf _Address_ComputeIsReadOnly, AddressOf _Address_Validate, AddressOf _Address_GetImplementationValue, AddressOf _Address_SetImplementationValue, AddressOf _Address_OnValueChanged)
            ''' <summary>
            ''' Entry for City with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly City As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("City", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _City_Stub), AddressOf _City_ComputeIsReadOnly, AddressOf _City_Validate, AddressOf _City_GetImplementationValue, AddressOf _City_SetImplementationValue, AddressOf _City_OnValueChanged)
            ''' <summary>
            ''' Entry for BINumber with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly BINumber As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("BINumber", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _BINumber_Stub), AddressOf _BINumber_ComputeIsReadOnly, AddressOf _BINumber_Validate, AddressOf _BINumber_GetImplementationValue, AddressOf _BINumber_SetImplementationValue, AddressOf _BINumber_OnValueChanged)
            ''' <summary>
            ''' Entry for TaxNumber with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly TaxNumber As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("TaxNumber", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _TaxNumber_Stub), AddressOf _TaxNumber_ComputeIsReadOnly, AddressOf _TaxNumber_Validate, AddressOf _TaxNumber_GetImplementationValue, AddressOf _TaxNumber_SetImplementationValue, AddressOf _TaxNumber_OnValueChanged)
            ''' <summary>
            ''' Entry for ExperienceDate. Like BirthDate, its set delegate passes the value through
            ''' TruncateDate.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ExperienceDate As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Date).Entry("ExperienceDate", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Date).Data)(AddressOf _ExperienceDate_Stub), AddressOf _ExperienceDate_ComputeIsReadOnly, AddressOf _ExperienceDate_Validate, AddressOf _ExperienceDate_GetImplementationValue, AddressOf _ExperienceDate_SetImplementationValue, AddressOf _ExperienceDate_OnValueChanged)
            ''' <summary>
            ''' Entry for HasSubscribed, typed String in every part of the registration.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly HasSubscribed As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("HasSubscribed", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _HasSubscribed_Stub), AddressOf _HasSubscribed_ComputeIsReadOnly, AddressOf _HasSubscribed_Validate, AddressOf _HasSubscribed_GetImplementationValue, AddressOf _HasSubscribed_SetImplementationValue, AddressOf _HasSubscribed_OnValueChanged)
            ''' <summary>
            ''' Entry for UnderwareSize with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly UnderwareSize As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("UnderwareSize", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _UnderwareSize_Stub), AddressOf _UnderwareSize_ComputeIsReadOnly, AddressOf _UnderwareSize_Validate, AddressOf _UnderwareSize_GetImplementationValue, AddressOf _UnderwareSize_SetImplementationValue, AddressOf _UnderwareSize_OnValueChanged)
            ''' <summary>
            ''' Entry for VestSize with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly VestSize As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("VestSize", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _VestSize_Stub), AddressOf _VestSize_ComputeIsReadOnly, AddressOf _VestSize_Validate, AddressOf _VestSize_GetImplementationValue, AddressOf _VestSize_SetImplementationValue, AddressOf _VestSize_OnValueChanged)
            ''' <summary>
            ''' Entry for ElectrodeGluteoSize with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ElectrodeGluteoSize As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("ElectrodeGluteoSize", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _ElectrodeGluteoSize_Stub), AddressOf _ElectrodeGluteoSize_ComputeIsReadOnly, AddressOf _ElectrodeGluteoSize_Validate, AddressOf _ElectrodeGluteoSize_GetImplementationValue, AddressOf _ElectrodeGluteoSize_SetImplementationValue, AddressOf _ElectrodeGluteoSize_OnValueChanged)
            ''' <summary>
            ''' Entry for ElectrodeLegsSize with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ElectrodeLegsSize As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("ElectrodeLegsSize", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _ElectrodeLegsSize_Stub), AddressOf _ElectrodeLegsSize_ComputeIsReadOnly, AddressOf _ElectrodeLegsSize_Validate, AddressOf _ElectrodeLegsSize_GetImplementationValue, AddressOf _ElectrodeLegsSize_SetImplementationValue, AddressOf _ElectrodeLegsSize_OnValueChanged)
            ''' <summary>
            ''' Entry for ElectrodeArmsSize with its six delegates.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ElectrodeArmsSize As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("ElectrodeArmsSize", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _ElectrodeArmsSize_Stub), AddressOf _ElectrodeArmsSize_ComputeIsReadOnly, AddressOf _ElectrodeArmsSize_Validate, AddressOf _ElectrodeArmsSize_GetImplementationValue, AddressOf _ElectrodeArmsSize_SetImplementationValue, AddressOf _ElectrodeArmsSize_OnValueChanged)
            ''' <summary>
            ''' Entry for Observations, the last of the settable string entries before the audit
            ''' values.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Observations As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("Observations", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _Observations_Stub), AddressOf _Observations_ComputeIsReadOnly, AddressOf _Observations_Validate, AddressOf _Observations_GetImplementationValue, AddressOf _Observations_SetImplementationValue, AddressOf _Observations_OnValueChanged)
            ''' <summary>
            ''' Passes Nothing where the other entries pass a set-implementation delegate, so
            ''' CreatedBy has no setter stub. This matches the ReadOnly public property and the
            ''' ReadOnly member in IImplementation. Created, ModifiedBy and Modified follow the same
            ''' pattern.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly CreatedBy As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("CreatedBy", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _CreatedBy_Stub), AddressOf _CreatedBy_ComputeIsReadOnly, AddressOf _CreatedBy_Validate, AddressOf _CreatedBy_GetImplementationValue, Nothing, AddressOf _CreatedBy_OnValueChanged)
            ''' <summary>
            ''' Entry for Created. The fifth argument is Nothing, so no set delegate exists, and the
            ''' nullable DateTimeOffset type runs through the whole registration.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Created As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Entry("Created", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Created_Stub), AddressOf _Created_ComputeIsReadOnly, AddressOf _Created_Validate, AddressOf _Created_GetImplementationValue, Nothing, AddressOf _Created_OnValueChanged)
            ''' <summary>
            ''' Entry for ModifiedBy. Its set slot is Nothing, as it is for CreatedBy.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly ModifiedBy As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, String).Entry("ModifiedBy", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data)(AddressOf _ModifiedBy_Stub), AddressOf _ModifiedBy_ComputeIsReadOnly, AddressOf _ModifiedBy_Validate, AddressOf _ModifiedBy_GetImplementationValue, Nothing, AddressOf _ModifiedBy_OnValueChanged)
            ''' <summary>
            ''' Entry for Modified. Its set slot is Nothing and its type is nullable, as for
            ''' Created.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly Modified As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Entry("Modified", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data)(AddressOf _Modified_Stub), AddressOf _Modified_ComputeIsReadOnly, AddressOf _Modified_Validate, AddressOf _Modified_GetImplementationValue, Nothing, AddressOf _Modified_OnValueChanged)
            ''' <summary>
            ''' RowVersion keeps a set-implementation delegate here, unlike the four audit entries
            ''' just above.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly RowVersion As New Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of tbClientItem, tbClientItem.DetailsClass, Byte()).Entry("RowVersion", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Byte()).Data)(AddressOf _RowVersion_Stub), AddressOf _RowVersion_ComputeIsReadOnly, AddressOf _RowVersion_Validate, AddressOf _RowVersion_GetImplementationValue, AddressOf _RowVersion_SetImplementationValue, AddressOf _RowVersion_OnValueChanged)
            ''' <summary>
            ''' Reference entries take eight delegates. Beyond the storage ones they add
            ''' GetCoreImplementationValue, which yields the raw IEntityImplementation, and Refresh.
            ''' PreferredService uses the same shape with tbSaleService.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbMediaChannel As New Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, Global.LightSwitchApplication.tbMediaChannel).Entry("tbMediaChannel", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbMediaChannel).Data)(AddressOf _tbMediaChannel_Stub), AddressOf _tbMediaChannel_ComputeIsReadOnly, AddressOf _tbMediaChannel_Validate, AddressOf _tbMediaChannel_GetCoreImplementationValue, AddressOf _tbMediaChannel_GetImplementationValue, AddressOf _tbMediaChannel_SetImplementationValue, AddressOf _tbMediaChannel_Refresh, AddressOf _tbMediaChannel_OnValueChanged)
            ''' <summary>
            ''' Collection entries take only three delegates: stub, referenced entities and entity
            ''' collection. There is no read-only, validate or set callback, which matches the
            ''' ReadOnly public collection property. The other three collections are registered the
            ''' same way.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientObjectivesCollection As New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientObjective).Entry("tbClientObjectivesCollection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientObjective).Data)(AddressOf _tbClientObjectivesCollection_Stub), AddressOf _tbClientObjectivesCollection_GetReferencedEntities, AddressOf _tbClientObjectivesCollection_GetEntityCollection)
            ''' <summary>
            ''' Entry for the fitness evaluations collection, registered with stub,
            ''' referenced-entities and entity-collection delegates only.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbFitnessEvaluations As New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbFitnessEvaluation).Entry("tbFitnessEvaluations", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbFitnessEvaluation).Data)(AddressOf _tbFitnessEvaluations_Stub), AddressOf _tbFitnessEvaluations_GetReferencedEntities, AddressOf _tbFitnessEvaluations_GetEntityCollection)
            ''' <summary>
            ''' Entry for the tbClientMihaLevel collection, using the same three-delegate shape.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientMihaLevelsCollection As New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientMihaLevel).Entry("tbClientMihaLevelsCollection", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientMihaLevel).Data)(AddressOf _tbClientMihaLevelsCollection_Stub), AddressOf _tbClientMihaLevelsCollection_GetReferencedEntities, AddressOf _tbClientMihaLevelsCollection_GetEntityCollection)
            ''' <summary>
            ''' Entry for the payments collection, using the same three-delegate shape.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly tbClientPayments As New Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of tbClientItem, tbClientItem.DetailsClass, tbClientPayment).Entry("tbClientPayments", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientPayment).Data)(AddressOf _tbClientPayments_Stub), AddressOf _tbClientPayments_GetReferencedEntities, AddressOf _tbClientPayments_GetEntityCollection)
            ''' <summary>
            ''' Entry for PreferredService. It has eight delegates in the same order as
            ''' tbMediaChannel's, with tbSaleService as the target type.
            ''' </summary>
            <Global.System.Diagnostics.DebuggerBrowsableAttribute(Global.System.Diagnostics.DebuggerBrowsableState.Never)>
            Public Shared ReadOnly PreferredService As New Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of tbClientItem, tbClientItem.DetailsClass, tbSaleService).Entry("PreferredService", New Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsStub(Of Global.LightSwitchApplication.tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbSaleService).Data)(AddressOf _PreferredService_Stub), AddressOf _PreferredService_ComputeIsReadOnly, AddressOf _PreferredService_Validate, AddressOf _PreferredService_GetCoreImplementationValue, AddressOf _PreferredService_GetImplementationValue, AddressOf _PreferredService_SetImplementationValue, AddressOf _PreferredService_Refresh, AddressOf _PreferredService_OnValueChanged)

#Region "Primitive Property Stubs"

            ''' <summary>
            ''' Called with a callback c and the details d. It passes c this instance's Id storage
            ''' together with the caller's state object sf, and it does not read or change the field
            ''' itself.
            ''' </summary>
            Private Shared Sub _Id_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Integer).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Hands this instance's _Id storage field and the state object sf to the callback.
                ' The field named here is the storage the framework works on for Id, so each _Stub
                ' method must name its own property's field.
                c.Invoke(d, d._Id, sf)
            End Sub

            ''' <summary>
            ''' Always False, whatever e is, so this callback never marks Id read-only.
            ''' </summary>
            Private Shared Function _Id_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' The parameter e is never consulted, so no entity state can make Id read-only
                ' through this path.
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so no range or presence rule for Id is enforced here. Every other
            ''' _Validate method in this class is empty in the same way.
            ''' </summary>
            Private Shared Sub _Id_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads straight from the implementation entity, with no conversion.
            ''' </summary>
            Private Shared Function _Id_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Integer
                ' The value comes straight from the implementation entity's Id member. No cached
                ' copy is kept here, so each call reflects the current implementation value.
                Return d.ImplementationEntity.Id
            End Function

            ''' <summary>
            ''' Writes Id straight to the implementation entity. Nothing here checks for duplicates
            ''' or for 0; such rules, if any, lie outside this method.
            ''' </summary>
            Private Shared Sub _Id_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Integer)
                ' Stores the value as given. Only the two Date setters alter the value on the way
                ' in.
                d.ImplementationEntity.Id = v
            End Sub

            ''' <summary>
            ''' Empty, so a change to Id triggers nothing further from this entity. The same holds
            ''' for every _OnValueChanged here.
            ''' </summary>
            Private Shared Sub _Id_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Passes _Name storage to the callback, in the same way _Id_Stub does for Id.
            ''' </summary>
            Private Shared Sub _Name_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' The field named here must be _Name. Naming another property's field would make
                ' Name's details act on the wrong storage.
                c.Invoke(d, d._Name, sf)
            End Sub

            ''' <summary>
            ''' Name's read-only check ignores e and never reports read-only.
            ''' </summary>
            Private Shared Function _Name_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant result; it does not depend on whether the entity is new, changed or
                ' saved.
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so no required or length rule for Name is checked in this method.
            ''' </summary>
            Private Shared Sub _Name_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Name from the implementation entity on each call.
            ''' </summary>
            Private Shared Function _Name_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returns the implementation value as is, with no Nothing-to-empty conversion.
                Return d.ImplementationEntity.Name
            End Function

            ''' <summary>
            ''' Writes Name to the implementation entity.
            ''' </summary>
            Private Shared Sub _Name_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' v is assigned unchanged, so a Name of "  Ann " keeps its spaces.
                d.ImplementationEntity.Name = v
            End Sub

            ''' <summary>
            ''' The body is empty, so a Name change sets off nothing further in this class.
            ''' </summary>
            Private Shared Sub _Name_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Sex storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Sex_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' The field must be _Sex so that the Sex details work on Sex's storage.
                c.Invoke(d, d._Sex, sf)
            End Sub

            ''' <summary>
            ''' Sex is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _Sex_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' e is unused, so the result is the same for every entity.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results to r, so Sex accepts any string, including Nothing, as far as this
            ''' method goes.
            ''' </summary>
            Private Shared Sub _Sex_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Sex from the implementation entity.
            ''' </summary>
            Private Shared Function _Sex_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.Sex
            End Function

            ''' <summary>
            ''' Writes Sex to the implementation entity.
            ''' </summary>
            Private Shared Sub _Sex_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' v is stored as given; there is no mapping to fixed codes.
                d.ImplementationEntity.Sex = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when Sex changes.
            ''' </summary>
            Private Shared Sub _Sex_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _BirthDate storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _BirthDate_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Date).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _BirthDate, the Date field that belongs to this entry.
                c.Invoke(d, d._BirthDate, sf)
            End Sub

            ''' <summary>
            ''' BirthDate is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _BirthDate_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so a BirthDate in the future or far in the past is not flagged
            ''' here.
            ''' </summary>
            Private Shared Sub _BirthDate_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads BirthDate back from the implementation entity. It returns what was stored,
            ''' which is the truncated form of any value set through this class.
            ''' </summary>
            Private Shared Function _BirthDate_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Date
                ' Returned without further conversion; only the write path alters dates.
                Return d.ImplementationEntity.BirthDate
            End Function

            ''' <summary>
            ''' The setter for BirthDate. It takes the full Date and stores the result of
            ''' TruncateDate.
            ''' </summary>
            Private Shared Sub _BirthDate_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Date)
                ' Unlike the other setters, the value goes through TruncateDate before it reaches
                ' the implementation entity. A value read back can therefore differ from the one
                ' assigned if TruncateDate changes it. ExperienceDate is handled the same way.
                d.ImplementationEntity.BirthDate = Global.Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of tbClientItem, tbClientItem.DetailsClass).TruncateDate(v)
            End Sub

            ''' <summary>
            ''' Nothing runs after a BirthDate change, so no age or other derived value is updated
            ''' here.
            ''' </summary>
            Private Shared Sub _BirthDate_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Height storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Height_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Short).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _Height; its Short type must line up with the DetailsCallback type in
                ' the signature.
                c.Invoke(d, d._Height, sf)
            End Sub

            ''' <summary>
            ''' Height is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _Height_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so negative or zero Height values pass this method.
            ''' </summary>
            Private Shared Sub _Height_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Returns the Short as stored. Nothing in this class limits Height to a realistic
            ''' range, since _Height_Validate is empty.
            ''' </summary>
            Private Shared Function _Height_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Short
                ' Returned as stored. A Height of 0 set earlier reads back as 0.
                Return d.ImplementationEntity.Height
            End Function

            ''' <summary>
            ''' Writes Height to the implementation entity.
            ''' </summary>
            Private Shared Sub _Height_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Short)
                ' v is already a Short, so no conversion happens at this point.
                d.ImplementationEntity.Height = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when Height changes.
            ''' </summary>
            Private Shared Sub _Height_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _EmailAddress storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _EmailAddress_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _EmailAddress so that EmailAddress's details use the right field.
                c.Invoke(d, d._EmailAddress, sf)
            End Sub

            ''' <summary>
            ''' EmailAddress is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _EmailAddress_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' No format check for EmailAddress is made here, so any string is accepted as far as
            ''' this class goes.
            ''' </summary>
            Private Shared Sub _EmailAddress_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads EmailAddress from the implementation entity.
            ''' </summary>
            Private Shared Function _EmailAddress_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.EmailAddress
            End Function

            ''' <summary>
            ''' Writes EmailAddress to the implementation entity.
            ''' </summary>
            Private Shared Sub _EmailAddress_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.EmailAddress = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when EmailAddress changes.
            ''' </summary>
            Private Shared Sub _EmailAddress_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _PhoneNumber1 storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _PhoneNumber1_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _PhoneNumber1, not _PhoneNumber2. The two stubs are otherwise
                ' identical, so a mix-up would be easy to miss.
                c.Invoke(d, d._PhoneNumber1, sf)
            End Sub

            ''' <summary>
            ''' PhoneNumber1 is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _PhoneNumber1_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results to r, so an empty or malformed PhoneNumber1 passes this method.
            ''' </summary>
            Private Shared Sub _PhoneNumber1_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads PhoneNumber1 from the implementation entity.
            ''' </summary>
            Private Shared Function _PhoneNumber1_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.PhoneNumber1
            End Function

            ''' <summary>
            ''' Writes PhoneNumber1 to the implementation entity.
            ''' </summary>
            Private Shared Sub _PhoneNumber1_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.PhoneNumber1 = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when PhoneNumber1 changes.
            ''' </summary>
            Private Shared Sub _PhoneNumber1_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _PhoneNumber2 storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _PhoneNumber2_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _PhoneNumber2, the field paired with this entry.
                c.Invoke(d, d._PhoneNumber2, sf)
            End Sub

            ''' <summary>
            ''' PhoneNumber2 is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _PhoneNumber2_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so PhoneNumber2 may be left Nothing.
            ''' </summary>
            Private Shared Sub _PhoneNumber2_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads PhoneNumber2 from the implementation entity.
            ''' </summary>
            Private Shared Function _PhoneNumber2_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.PhoneNumber2
            End Function

            ''' <summary>
            ''' Writes PhoneNumber2 to the implementation entity.
            ''' </summary>
            Private Shared Sub _PhoneNumber2_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.PhoneNumber2 = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when PhoneNumber2 changes.
            ''' </summary>
            Private Shared Sub _PhoneNumber2_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _JobOrPosition storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _JobOrPosition_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _JobOrPosition.
                c.Invoke(d, d._JobOrPosition, sf)
            End Sub

            ''' <summary>
            ''' JobOrPosition is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _JobOrPosition_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for JobOrPosition.
            ''' </summary>
            Private Shared Sub _JobOrPosition_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads JobOrPosition from the implementation entity.
            ''' </summary>
            Private Shared Function _JobOrPosition_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.JobOrPosition
            End Function

            ''' <summary>
            ''' Writes JobOrPosition to the implementation entity.
            ''' </summary>
            Private Shared Sub _JobOrPosition_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.JobOrPosition = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when JobOrPosition changes.
            ''' </summary>
            Private Shared Sub _JobOrPosition_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Address storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Address_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _Address.
                c.Invoke(d, d._Address, sf)
            End Sub

            ''' <summary>
            ''' Address is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _Address_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so Address is optional as far as this method goes.
            ''' </summary>
            Private Shared Sub _Address_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Address from the implementation entity.
            ''' </summary>
            Private Shared Function _Address_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.Address
            End Function

            ''' <summary>
            ''' Writes Address to the implementation entity.
            ''' </summary>
            Private Shared Sub _Address_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.Address = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when Address changes.
            ''' </summary>
            Private Shared Sub _Address_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _City storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _City_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _City.
                c.Invoke(d, d._City, sf)
            End Sub

            ''' <summary>
            ''' City is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _City_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for City.
            ''' </summary>
            Private Shared Sub _City_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads City from the implementation entity.
            ''' </summary>
            Private Shared Function _City_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.City
            End Function

            ''' <summary>
            ''' Writes City to the implementation entity.
            ''' </summary>
            Private Shared Sub _City_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.City = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when City changes.
            ''' </summary>
            Private Shared Sub _City_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _BINumber storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _BINumber_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _BINumber.
                c.Invoke(d, d._BINumber, sf)
            End Sub

            ''' <summary>
            ''' BINumber is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _BINumber_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so no length or digit rule is checked for BINumber here.
            ''' </summary>
            Private Shared Sub _BINumber_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads BINumber from the implementation entity.
            ''' </summary>
            Private Shared Function _BINumber_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned as text, so "00123" keeps its leading zeros.
                Return d.ImplementationEntity.BINumber
            End Function

            ''' <summary>
            ''' Writes BINumber to the implementation entity.
            ''' </summary>
            Private Shared Sub _BINumber_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.BINumber = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when BINumber changes.
            ''' </summary>
            Private Shared Sub _BINumber_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _TaxNumber storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _TaxNumber_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _TaxNumber.
                c.Invoke(d, d._TaxNumber, sf)
            End Sub

            ''' <summary>
            ''' TaxNumber is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _TaxNumber_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for TaxNumber.
            ''' </summary>
            Private Shared Sub _TaxNumber_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads TaxNumber from the implementation entity.
            ''' </summary>
            Private Shared Function _TaxNumber_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.TaxNumber
            End Function

            ''' <summary>
            ''' Writes TaxNumber to the implementation entity.
            ''' </summary>
            Private Shared Sub _TaxNumber_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.TaxNumber = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when TaxNumber changes.
            ''' </summary>
            Private Shared Sub _TaxNumber_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _ExperienceDate storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _ExperienceDate_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Date).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _ExperienceDate, the second Date field next to _BirthDate.
                c.Invoke(d, d._ExperienceDate, sf)
            End Sub

            ''' <summary>
            ''' ExperienceDate is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _ExperienceDate_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so nothing here requires ExperienceDate to fall after BirthDate.
            ''' </summary>
            Private Shared Sub _ExperienceDate_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads ExperienceDate from the implementation entity; it holds the truncated form of
            ''' any value set through this class.
            ''' </summary>
            Private Shared Function _ExperienceDate_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Date
                ' Returned without conversion.
                Return d.ImplementationEntity.ExperienceDate
            End Function

            ''' <summary>
            ''' The setter for ExperienceDate. It truncates before storing, like
            ''' _BirthDate_SetImplementationValue.
            ''' </summary>
            Private Shared Sub _ExperienceDate_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Date)
                ' Goes through TruncateDate as BirthDate does. These two Date properties are the
                ' only ones changed on the way in.
                d.ImplementationEntity.ExperienceDate = Global.Microsoft.LightSwitch.Details.Framework.Base.BusinessDetails(Of tbClientItem, tbClientItem.DetailsClass).TruncateDate(v)
            End Sub

            ''' <summary>
            ''' No follow-up runs when ExperienceDate changes.
            ''' </summary>
            Private Shared Sub _ExperienceDate_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _HasSubscribed storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _HasSubscribed_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _HasSubscribed.
                c.Invoke(d, d._HasSubscribed, sf)
            End Sub

            ''' <summary>
            ''' HasSubscribed is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _HasSubscribed_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so no set of allowed HasSubscribed strings is checked here.
            ''' </summary>
            Private Shared Sub _HasSubscribed_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads HasSubscribed from the implementation entity.
            ''' </summary>
            Private Shared Function _HasSubscribed_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned as the stored string, with no conversion to Boolean.
                Return d.ImplementationEntity.HasSubscribed
            End Function

            ''' <summary>
            ''' Writes HasSubscribed to the implementation entity.
            ''' </summary>
            Private Shared Sub _HasSubscribed_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.HasSubscribed = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when HasSubscribed changes.
            ''' </summary>
            Private Shared Sub _HasSubscribed_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _UnderwareSize storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _UnderwareSize_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _UnderwareSize.
                c.Invoke(d, d._UnderwareSize, sf)
            End Sub

            ''' <summary>
            ''' UnderwareSize is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _UnderwareSize_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for UnderwareSize.
            ''' </summary>
            Private Shared Sub _UnderwareSize_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads UnderwareSize from the implementation entity.
            ''' </summary>
            Private Shared Function _UnderwareSize_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.UnderwareSize
            End Function

            ''' <summary>
            ''' Writes UnderwareSize to the implementation entity.
            ''' </summary>
            Private Shared Sub _UnderwareSize_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.UnderwareSize = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when UnderwareSize changes.
            ''' </summary>
            Private Shared Sub _UnderwareSize_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _VestSize storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _VestSize_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _VestSize.
                c.Invoke(d, d._VestSize, sf)
            End Sub

            ''' <summary>
            ''' VestSize is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _VestSize_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for VestSize.
            ''' </summary>
            Private Shared Sub _VestSize_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads VestSize from the implementation entity.
            ''' </summary>
            Private Shared Function _VestSize_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.VestSize
            End Function

            ''' <summary>
            ''' Writes VestSize to the implementation entity.
            ''' </summary>
            Private Shared Sub _VestSize_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.VestSize = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when VestSize changes.
            ''' </summary>
            Private Shared Sub _VestSize_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _ElectrodeGluteoSize storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _ElectrodeGluteoSize_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _ElectrodeGluteoSize; the three electrode stubs differ only in this
                ' field.
                c.Invoke(d, d._ElectrodeGluteoSize, sf)
            End Sub

            ''' <summary>
            ''' ElectrodeGluteoSize is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _ElectrodeGluteoSize_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for ElectrodeGluteoSize.
            ''' </summary>
            Private Shared Sub _ElectrodeGluteoSize_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads ElectrodeGluteoSize from the implementation entity.
            ''' </summary>
            Private Shared Function _ElectrodeGluteoSize_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.ElectrodeGluteoSize
            End Function

            ''' <summary>
            ''' Writes ElectrodeGluteoSize to the implementation entity.
            ''' </summary>
            Private Shared Sub _ElectrodeGluteoSize_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.ElectrodeGluteoSize = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when ElectrodeGluteoSize changes.
            ''' </summary>
            Private Shared Sub _ElectrodeGluteoSize_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _ElectrodeLegsSize storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _ElectrodeLegsSize_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _ElectrodeLegsSize.
                c.Invoke(d, d._ElectrodeLegsSize, sf)
            End Sub

            ''' <summary>
            ''' ElectrodeLegsSize is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _ElectrodeLegsSize_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for ElectrodeLegsSize.
            ''' </summary>
            Private Shared Sub _ElectrodeLegsSize_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads ElectrodeLegsSize from the implementation entity.
            ''' </summary>
            Private Shared Function _ElectrodeLegsSize_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.ElectrodeLegsSize
            End Function

            ''' <summary>
            ''' Writes ElectrodeLegsSize to the implementation entity.
            ''' </summary>
            Private Shared Sub _ElectrodeLegsSize_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.ElectrodeLegsSize = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when ElectrodeLegsSize changes.
            ''' </summary>
            Private Shared Sub _ElectrodeLegsSize_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _ElectrodeArmsSize storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _ElectrodeArmsSize_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _ElectrodeArmsSize.
                c.Invoke(d, d._ElectrodeArmsSize, sf)
            End Sub

            ''' <summary>
            ''' ElectrodeArmsSize is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _ElectrodeArmsSize_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for ElectrodeArmsSize.
            ''' </summary>
            Private Shared Sub _ElectrodeArmsSize_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads ElectrodeArmsSize from the implementation entity.
            ''' </summary>
            Private Shared Function _ElectrodeArmsSize_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.ElectrodeArmsSize
            End Function

            ''' <summary>
            ''' Writes ElectrodeArmsSize to the implementation entity.
            ''' </summary>
            Private Shared Sub _ElectrodeArmsSize_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed.
                d.ImplementationEntity.ElectrodeArmsSize = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when ElectrodeArmsSize changes.
            ''' </summary>
            Private Shared Sub _ElectrodeArmsSize_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Observations storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Observations_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _Observations.
                c.Invoke(d, d._Observations, sf)
            End Sub

            ''' <summary>
            ''' Observations is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _Observations_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so no maximum length is checked for Observations here.
            ''' </summary>
            Private Shared Sub _Observations_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Observations from the implementation entity.
            ''' </summary>
            Private Shared Function _Observations_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged.
                Return d.ImplementationEntity.Observations
            End Function

            ''' <summary>
            ''' Writes Observations to the implementation entity.
            ''' </summary>
            Private Shared Sub _Observations_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As String)
                ' Stored exactly as passed, so multi-line text keeps its line breaks.
                d.ImplementationEntity.Observations = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when Observations changes.
            ''' </summary>
            Private Shared Sub _Observations_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _CreatedBy storage and sf to the callback. The stub exists even though
            ''' CreatedBy cannot be written, because the entry still needs access to its field.
            ''' </summary>
            Private Shared Sub _CreatedBy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                c.Invoke(d, d._CreatedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False like every other ComputeIsReadOnly here. CreatedBy is read-only
            ''' because it has no setter stub, not because of this result.
            ''' </summary>
            Private Shared Function _CreatedBy_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' e is unused, so the result never varies.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for CreatedBy.
            ''' </summary>
            Private Shared Sub _CreatedBy_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' The only stub that reads CreatedBy. It takes the value from the ReadOnly
            ''' IImplementation member.
            ''' </summary>
            Private Shared Function _CreatedBy_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged. CreatedByInfo passes this same string to ResolvePerson.
                Return d.ImplementationEntity.CreatedBy
            End Function

            ''' <summary>
            ''' No follow-up runs when CreatedBy changes.
            ''' </summary>
            Private Shared Sub _CreatedBy_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Created storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Created_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _Created, the nullable DateTimeOffset field.
                c.Invoke(d, d._Created, sf)
            End Sub

            ''' <summary>
            ''' Returns False. Created is still read-only because its entry has no set delegate.
            ''' </summary>
            Private Shared Function _Created_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for Created.
            ''' </summary>
            Private Shared Sub _Created_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads Created from the implementation entity. No set counterpart exists for it.
            ''' </summary>
            Private Shared Function _Created_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.System.Nullable(Of DateTimeOffset)
                ' Returned as the nullable value; a missing timestamp comes back with HasValue
                ' False rather than as a default date.
                Return d.ImplementationEntity.Created
            End Function

            ''' <summary>
            ''' No follow-up runs when Created changes.
            ''' </summary>
            Private Shared Sub _Created_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _ModifiedBy storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, String).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _ModifiedBy.
                c.Invoke(d, d._ModifiedBy, sf)
            End Sub

            ''' <summary>
            ''' Returns False. ModifiedBy is read-only through its missing set delegate, not through
            ''' this method.
            ''' </summary>
            Private Shared Function _ModifiedBy_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for ModifiedBy.
            ''' </summary>
            Private Shared Sub _ModifiedBy_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads ModifiedBy from the ReadOnly IImplementation member.
            ''' </summary>
            Private Shared Function _ModifiedBy_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As String
                ' Returned unchanged. ModifiedByInfo resolves this string.
                Return d.ImplementationEntity.ModifiedBy
            End Function

            ''' <summary>
            ''' No follow-up runs when ModifiedBy changes.
            ''' </summary>
            Private Shared Sub _ModifiedBy_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _Modified storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _Modified_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Global.System.Nullable(Of DateTimeOffset)).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _Modified.
                c.Invoke(d, d._Modified, sf)
            End Sub

            ''' <summary>
            ''' Returns False. Modified is read-only through its missing set delegate.
            ''' </summary>
            Private Shared Function _Modified_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results for Modified.
            ''' </summary>
            Private Shared Sub _Modified_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Reads the nullable Modified value from the implementation entity.
            ''' </summary>
            Private Shared Function _Modified_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.System.Nullable(Of DateTimeOffset)
                ' Returned as is, so an unset value keeps HasValue False.
                Return d.ImplementationEntity.Modified
            End Function

            ''' <summary>
            ''' No follow-up runs when Modified changes.
            ''' </summary>
            Private Shared Sub _Modified_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _RowVersion storage and sf to the callback. The signature spells the type
            ''' Global.System.Byte(), which is the same type as Byte() elsewhere.
            ''' </summary>
            Private Shared Sub _RowVersion_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityStorageProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, Global.System.Byte()).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _RowVersion.
                c.Invoke(d, d._RowVersion, sf)
            End Sub

            ''' <summary>
            ''' RowVersion is never marked read-only by this check.
            ''' </summary>
            Private Shared Function _RowVersion_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' Constant False, independent of e.
                Return False
            End Function

            ''' <summary>
            ''' Adds no results, so a Nothing or empty RowVersion array is not flagged here.
            ''' </summary>
            Private Shared Sub _RowVersion_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' Returns the array held by the implementation entity.
            ''' </summary>
            Private Shared Function _RowVersion_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.System.Byte()
                ' The array reference is returned directly from the implementation entity.
                Return d.ImplementationEntity.RowVersion
            End Function

            Private Shared Sub _RowVersion_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Global.System.Byte())
                ' Hands the array to the implementation entity as given.
                d.ImplementationEntity.RowVersion = v
            End Sub

            ''' <summary>
            ''' No follow-up runs when RowVersion changes.
            ''' </summary>
            Private Shared Sub _RowVersion_OnValueChanged(ByVal e As tbClientItem)

            End Sub

#End Region

#Region "Navigation Property Stubs"

            ''' <summary>
            ''' Hands _tbMediaChannel reference storage and sf to the callback. This stub and the
            ''' three reference methods below must all name this same field.
            ''' </summary>
            Private Shared Sub _tbMediaChannel_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbMediaChannel).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _tbMediaChannel, the EntityReferenceProperty Data field.
                c.Invoke(d, d._tbMediaChannel, sf)
            End Sub

            ''' <summary>
            ''' Always False, so the media channel link is never marked read-only by this callback.
            ''' </summary>
            Private Shared Function _tbMediaChannel_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' e is unused, so the answer never varies.
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so no rule that a media channel be linked is checked here.
            ''' </summary>
            Private Shared Sub _tbMediaChannel_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' The core-value delegate in the tbMediaChannel entry. It returns the IImplementation
            ''' member as it is declared, without wrapping it in a typed entity.
            ''' </summary>
            Private Shared Function _tbMediaChannel_GetCoreImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                ' Returns the implementation-level reference as a plain IEntityImplementation.
                ' _tbMediaChannel_GetImplementationValue, in contrast, goes through the details
                ' and _tbMediaChannel to yield a typed tbMediaChannel.
                Return d.ImplementationEntity.tbMediaChannel
            End Function

            ''' <summary>
            ''' The typed get delegate for tbMediaChannel. Its result is what the public
            ''' tbMediaChannel getter receives through EntityDetails.
            ''' </summary>
            Private Shared Function _tbMediaChannel_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.LightSwitchApplication.tbMediaChannel
                ' Reads through the details with the same entry and field that Refresh uses. This
                ' way the typed value and the stored Data stay tied to one PropertySetProperties
                ' entry.
                Return d.GetImplementationValue(Of Global.LightSwitchApplication.tbMediaChannel, Global.LightSwitchApplication.tbMediaChannel.DetailsClass)(PropertySetProperties.tbMediaChannel, d._tbMediaChannel)
            End Function

            ''' <summary>
            ''' The set delegate for tbMediaChannel. It does not assign directly; it hands the
            ''' entry, the field, a writer lambda and v to DetailsClass.SetImplementationValue.
            ''' </summary>
            Private Shared Sub _tbMediaChannel_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As Global.LightSwitchApplication.tbMediaChannel)
                ' The lambda is the one place in this class that writes tbMediaChannel on the
                ' implementation entity. SetImplementationValue receives it together with the
                ' entry and the _tbMediaChannel field and decides when to call it with ev.
                d.SetImplementationValue(Of Global.LightSwitchApplication.tbMediaChannel, Global.LightSwitchApplication.tbMediaChannel.DetailsClass)(PropertySetProperties.tbMediaChannel, d._tbMediaChannel, Sub(i, ev) i.tbMediaChannel = ev, v)
            End Sub

            ''' <summary>
            ''' The refresh delegate in the tbMediaChannel entry. It delegates entirely to
            ''' RefreshNavigationProperty with tbMediaChannel as the type argument.
            ''' </summary>
            Private Shared Sub _tbMediaChannel_Refresh(ByVal d As tbClientItem.DetailsClass)
                ' Refreshes using the same entry and _tbMediaChannel field as the getter and
                ' setter. A mismatch between these three would make them act on different storage.
                d.RefreshNavigationProperty(Of Global.LightSwitchApplication.tbMediaChannel)(PropertySetProperties.tbMediaChannel, d._tbMediaChannel)
            End Sub

            ''' <summary>
            ''' No follow-up runs when the media channel link changes.
            ''' </summary>
            Private Shared Sub _tbMediaChannel_OnValueChanged(ByVal e As tbClientItem)

            End Sub

            ''' <summary>
            ''' Hands _tbClientObjectivesCollection storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _tbClientObjectivesCollection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientObjective).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _tbClientObjectivesCollection, the field that GetReferencedEntities
                ' also uses.
                c.Invoke(d, d._tbClientObjectivesCollection, sf)
            End Sub

            ''' <summary>
            ''' The referenced-entities delegate in the objectives entry. The type arguments pair
            ''' tbClientObjective with its DetailsClass.
            ''' </summary>
            Private Shared Function _tbClientObjectivesCollection_GetReferencedEntities(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.Generic.IEnumerable(Of tbClientObjective)
                ' Goes through the details and _tbClientObjectivesCollection to give typed
                ' tbClientObjective items. _tbClientObjectivesCollection_GetEntityCollection
                ' returns the untyped implementation collection.
                Return d.GetReferencedEntities(Of tbClientObjective, tbClientObjective.DetailsClass)(PropertySetProperties.tbClientObjectivesCollection, d._tbClientObjectivesCollection)
            End Function

            ''' <summary>
            ''' The entity-collection delegate in the objectives entry.
            ''' </summary>
            Private Shared Function _tbClientObjectivesCollection_GetEntityCollection(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.IEnumerable
                ' Returns the implementation's collection as a non-generic IEnumerable, the type
                ' IImplementation declares for it.
                Return d.ImplementationEntity.tbClientObjectivesCollection
            End Function

            ''' <summary>
            ''' Hands _tbFitnessEvaluations storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _tbFitnessEvaluations_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbFitnessEvaluation).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _tbFitnessEvaluations.
                c.Invoke(d, d._tbFitnessEvaluations, sf)
            End Sub

            ''' <summary>
            ''' The referenced-entities delegate for the fitness evaluations, typed with
            ''' tbFitnessEvaluation and its DetailsClass.
            ''' </summary>
            Private Shared Function _tbFitnessEvaluations_GetReferencedEntities(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.Generic.IEnumerable(Of tbFitnessEvaluation)
                ' Same typed-versus-raw split as the objectives collection, here for
                ' tbFitnessEvaluation.
                Return d.GetReferencedEntities(Of tbFitnessEvaluation, tbFitnessEvaluation.DetailsClass)(PropertySetProperties.tbFitnessEvaluations, d._tbFitnessEvaluations)
            End Function

            ''' <summary>
            ''' The entity-collection delegate for the fitness evaluations. It returns the
            ''' non-generic collection from the implementation entity.
            ''' </summary>
            Private Shared Function _tbFitnessEvaluations_GetEntityCollection(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.IEnumerable
                ' Returned as IEnumerable, the type IImplementation declares for
                ' tbFitnessEvaluations.
                Return d.ImplementationEntity.tbFitnessEvaluations
            End Function

            ''' <summary>
            ''' Hands _tbClientMihaLevelsCollection storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _tbClientMihaLevelsCollection_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientMihaLevel).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _tbClientMihaLevelsCollection.
                c.Invoke(d, d._tbClientMihaLevelsCollection, sf)
            End Sub

            ''' <summary>
            ''' The referenced-entities delegate for the tbClientMihaLevel collection.
            ''' </summary>
            Private Shared Function _tbClientMihaLevelsCollection_GetReferencedEntities(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.Generic.IEnumerable(Of tbClientMihaLevel)
                ' Same typed-versus-raw split, here for tbClientMihaLevel.
                Return d.GetReferencedEntities(Of tbClientMihaLevel, tbClientMihaLevel.DetailsClass)(PropertySetProperties.tbClientMihaLevelsCollection, d._tbClientMihaLevelsCollection)
            End Function

            ''' <summary>
            ''' The entity-collection delegate for the tbClientMihaLevel collection.
            ''' </summary>
            Private Shared Function _tbClientMihaLevelsCollection_GetEntityCollection(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.IEnumerable
                ' Returned as the non-generic IEnumerable from the implementation entity.
                Return d.ImplementationEntity.tbClientMihaLevelsCollection
            End Function

            ''' <summary>
            ''' Hands _tbClientPayments storage and sf to the callback.
            ''' </summary>
            Private Shared Sub _tbClientPayments_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityCollectionProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbClientPayment).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _tbClientPayments.
                c.Invoke(d, d._tbClientPayments, sf)
            End Sub

            ''' <summary>
            ''' The referenced-entities delegate for the payments, typed with tbClientPayment and
            ''' its DetailsClass.
            ''' </summary>
            Private Shared Function _tbClientPayments_GetReferencedEntities(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.Generic.IEnumerable(Of tbClientPayment)
                ' Same typed-versus-raw split, here for tbClientPayment.
                Return d.GetReferencedEntities(Of tbClientPayment, tbClientPayment.DetailsClass)(PropertySetProperties.tbClientPayments, d._tbClientPayments)
            End Function

            ''' <summary>
            ''' The entity-collection delegate for the payments.
            ''' </summary>
            Private Shared Function _tbClientPayments_GetEntityCollection(ByVal d As tbClientItem.DetailsClass) As Global.System.Collections.IEnumerable
                ' Returned as the non-generic IEnumerable from the implementation entity.
                Return d.ImplementationEntity.tbClientPayments
            End Function

            ''' <summary>
            ''' Hands _PreferredService reference storage and sf to the callback. The getter, setter
            ''' and refresh below name the same field.
            ''' </summary>
            Private Shared Sub _PreferredService_Stub(ByVal c As Global.Microsoft.LightSwitch.Details.Framework.Base.DetailsCallback(Of tbClientItem.DetailsClass, Global.Microsoft.LightSwitch.Details.Framework.EntityReferenceProperty(Of LightSwitchApplication.tbClientItem, LightSwitchApplication.tbClientItem.DetailsClass, LightSwitchApplication.tbSaleService).Data), ByVal d As tbClientItem.DetailsClass, ByVal sf As Object)
                ' Must name _PreferredService, the EntityReferenceProperty Data field for
                ' tbSaleService.
                c.Invoke(d, d._PreferredService, sf)
            End Sub

            ''' <summary>
            ''' Always False, so the preferred service link is never marked read-only by this
            ''' callback.
            ''' </summary>
            Private Shared Function _PreferredService_ComputeIsReadOnly(ByVal e As tbClientItem) As Boolean
                ' e is unused, so the answer never varies.
                Return False
            End Function

            ''' <summary>
            ''' Adds nothing to r, so PreferredService may be left unset as far as this method is
            ''' concerned.
            ''' </summary>
            Private Shared Sub _PreferredService_Validate(ByVal e As tbClientItem, ByVal r As Global.Microsoft.LightSwitch.EntityValidationResultsBuilder)

            End Sub

            ''' <summary>
            ''' The core-value delegate for PreferredService. It returns the IImplementation member
            ''' as declared, as IEntityImplementation.
            ''' </summary>
            Private Shared Function _PreferredService_GetCoreImplementationValue(ByVal d As tbClientItem.DetailsClass) As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
                Return d.ImplementationEntity.PreferredService
            End Function

            ''' <summary>
            ''' The typed get delegate for PreferredService. Its result reaches the public
            ''' PreferredService getter.
            ''' </summary>
            Private Shared Function _PreferredService_GetImplementationValue(ByVal d As tbClientItem.DetailsClass) As tbSaleService
                ' Yields a typed tbSaleService through the details.
                ' _PreferredService_GetCoreImplementationValue returns the untyped implementation
                ' object instead.
                Return d.GetImplementationValue(Of tbSaleService, tbSaleService.DetailsClass)(PropertySetProperties.PreferredService, d._PreferredService)
            End Function

            ''' <summary>
            ''' The set delegate for PreferredService. The lambda is the only write to
            ''' i.PreferredService in this class.
            ''' </summary>
            Private Shared Sub _PreferredService_SetImplementationValue(ByVal d As tbClientItem.DetailsClass, ByVal v As tbSaleService)
                ' Same pattern as tbMediaChannel: the lambda writes PreferredService on the
                ' implementation entity. The typed value passes through _PreferredService.
                d.SetImplementationValue(Of tbSaleService, tbSaleService.DetailsClass)(PropertySetProperties.PreferredService, d._PreferredService, Sub(i, ev) i.PreferredService = ev, v)
            End Sub

            ''' <summary>
            ''' The refresh delegate for PreferredService. It delegates to RefreshNavigationProperty
            ''' with tbSaleService as the type.
            ''' </summary>
            Private Shared Sub _PreferredService_Refresh(ByVal d As tbClientItem.DetailsClass)
                ' Uses the same entry and _PreferredService field as the getter and setter above.
                d.RefreshNavigationProperty(Of tbSaleService)(PropertySetProperties.PreferredService, d._PreferredService)
            End Sub

            ''' <summary>
            ''' No follow-up runs when PreferredService changes.
            ''' </summary>
            Private Shared Sub _PreferredService_OnValueChanged(ByVal e As tbClientItem)

            End Sub

#End Region

        End Class

        ''' <summary>
        ''' Contract the underlying implementation entity must meet. The four audit members are
        ''' ReadOnly here too. References are typed as plain IEntityImplementation and collections
        ''' as non-generic IEnumerable, and the typed tbClientItem members convert through the stubs
        ''' in PropertySetProperties.
        ''' </summary>
        Public Interface IImplementation
            Inherits Global.Microsoft.LightSwitch.Internal.IEntityImplementation

            ''' <summary>
            ''' Integer here matches the Integer used by the Id entry and its stubs. Changing one
            ''' without the others breaks the assignments in _Id_GetImplementationValue and
            ''' _Id_SetImplementationValue.
            ''' </summary>
            Property Id As Integer
            ''' <summary>
            ''' Read and written by the _Name_ stubs.
            ''' </summary>
            Property Name As String
            ''' <summary>
            ''' Read and written by the _Sex_ stubs.
            ''' </summary>
            Property Sex As String
            ''' <summary>
            ''' Plain Date. Values arriving through this class have already been through
            ''' TruncateDate.
            ''' </summary>
            Property BirthDate As Date
            ''' <summary>
            ''' Short, the same type as the public Height property, so the stubs assign it without
            ''' conversion.
            ''' </summary>
            Property Height As Short
            ''' <summary>
            ''' Read and written by the _EmailAddress_ stubs.
            ''' </summary>
            Property EmailAddress As String
            ''' <summary>
            ''' Read and written by the _PhoneNumber1_ stubs.
            ''' </summary>
            Property PhoneNumber1 As String
            ''' <summary>
            ''' Read and written by the _PhoneNumber2_ stubs.
            ''' </summary>
            Property PhoneNumber2 As String
            ''' <summary>
            ''' Read and written by the _JobOrPosition_ stubs.
            ''' </summary>
            Property JobOrPosition As String
            ''' <summary>
            ''' Read and written by the _Address_ stubs.
            ''' </summary>
            Property Address As String
            ''' <summary>
            ''' Read and written by the _City_ stubs.
            ''' </summary>
            Property City As String
            ''' <summary>
            ''' Read and written by the _BINumber_ stubs.
            ''' </summary>
            Property BINumber As String
            ''' <summary>
            ''' Read and written by the _TaxNumber_ stubs.
            ''' </summary>
            Property TaxNumber As String
            ''' <summary>
            ''' The second Date member. It receives truncated values from
            ''' _ExperienceDate_SetImplementationValue.
            ''' </summary>
            Property ExperienceDate As Date
            ''' <summary>
            ''' A String, matching the public HasSubscribed property.
            ''' </summary>
            Property HasSubscribed As String
            ''' <summary>
            ''' Read and written by the _UnderwareSize_ stubs.
            ''' </summary>
            Property UnderwareSize As String
            ''' <summary>
            ''' Read and written by the _VestSize_ stubs.
            ''' </summary>
            Property VestSize As String
            ''' <summary>
            ''' Read and written by the _ElectrodeGluteoSize_ stubs.
            ''' </summary>
            Property ElectrodeGluteoSize As String
            ''' <summary>
            ''' Read and written by the _ElectrodeLegsSize_ stubs.
            ''' </summary>
            Property ElectrodeLegsSize As String
            ''' <summary>
            ''' Read and written by the _ElectrodeArmsSize_ stubs.
            ''' </summary>
            Property ElectrodeArmsSize As String
            ''' <summary>
            ''' Read and written by the _Observations_ stubs. It is the last settable string member.
            ''' </summary>
            Property Observations As String
            ''' <summary>
            ''' ReadOnly, so the CreatedBy stubs can only read it. This agrees with the Nothing
            ''' setter in its Entry.
            ''' </summary>
            ReadOnly Property CreatedBy As String
            ''' <summary>
            ''' ReadOnly and nullable, read only by _Created_GetImplementationValue.
            ''' </summary>
            ReadOnly Property Created As Global.System.Nullable(Of DateTimeOffset)
            ''' <summary>
            ''' ReadOnly, read by _ModifiedBy_GetImplementationValue.
            ''' </summary>
            ReadOnly Property ModifiedBy As String
            ''' <summary>
            ''' ReadOnly and nullable, read by _Modified_GetImplementationValue.
            ''' </summary>
            ReadOnly Property Modified As Global.System.Nullable(Of DateTimeOffset)
            ''' <summary>
            ''' Unlike the audit members, RowVersion is settable here, and
            ''' _RowVersion_SetImplementationValue writes it.
            ''' </summary>
            Property RowVersion As Byte()
            ''' <summary>
            ''' Declared as IEntityImplementation rather than tbMediaChannel. The typed value is
            ''' produced by _tbMediaChannel_GetImplementationValue.
            ''' </summary>
            Property tbMediaChannel As Global.Microsoft.LightSwitch.Internal.IEntityImplementation
            ''' <summary>
            ''' Non-generic and ReadOnly. Typed items come from
            ''' _tbClientObjectivesCollection_GetReferencedEntities.
            ''' </summary>
            ReadOnly Property tbClientObjectivesCollection As Global.System.Collections.IEnumerable
            ''' <summary>
            ''' Non-generic and ReadOnly. _tbFitnessEvaluations_GetEntityCollection returns it, and
            ''' the typed items come from the referenced-entities method.
            ''' </summary>
            ReadOnly Property tbFitnessEvaluations As Global.System.Collections.IEnumerable
            ''' <summary>
            ''' Non-generic and ReadOnly, returned by
            ''' _tbClientMihaLevelsCollection_GetEntityCollection.
            ''' </summary>
            ReadOnly Property tbClientMihaLevelsCollection As Global.System.Collections.IEnumerable
            ''' <summary>
            ''' Non-generic and ReadOnly, returned by _tbClientPayments_GetEntityCollection.
            ''' </summary>
            ReadOnly Property tbClientPayments As Global.System.Collections.IEnumerable
            ''' <summary>
            ''' Typed as IEntityImplementation. _PreferredService_GetImplementationValue turns it
            ''' into a tbSaleService.
            ''' </summary>
            Property PreferredService As Global.Microsoft.LightSwitch.Internal.IEntityImplementation

        End Interface

    End Class

#End Region

End Class
