Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Internal

Namespace Implementation

    ''' <summary>
    ''' Entity Framework entity for a studio client, with a LightSwitch details interface layered on
    ''' it. IsReference:=True makes the data contract serializer preserve object identity. Related
    ''' entities that point back to this client are then written once instead of recursing.
    ''' </summary>
    <System.Serializable()>
    <System.Data.Entity.Core.Objects.DataClasses.EdmEntityType(NamespaceName:="LightSwitchApplication", Name:="tbClientItem")>
    <System.Runtime.Serialization.DataContract(IsReference:=True)>
    <System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
    <System.Diagnostics.DebuggerNonUserCode()>
    Public Class tbClientItem
        Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
        Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation, Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation

#Region "LightSwitch Generated Code DO NOT MODIFY"

#Region "Fields"

        ''' <summary>
        ''' Entity key; see the guard in the Id setter before changing how it is assigned.
        ''' </summary>
        Private _Id As Integer
        ''' <summary>
        ''' Backing field for Name. In this class it is written only inside the Name setter, between
        ''' the changing and changed reports. Assigning any backing field here directly would skip
        ''' Entity Framework change tracking and the host notification in OnPropertyChanged.
        ''' </summary>
        Private _Name As String
        ''' <summary>
        ''' The model marks this required like Name, yet the setter accepts any string, including
        ''' Nothing or an empty string. No set of allowed values is enforced in this class.
        ''' </summary>
        Private _Sex As String
        ''' <summary>
        ''' DateTime is a value type, so this field can never hold Nothing. The model's non-null
        ''' mark is therefore always met, unlike for the required string fields.
        ''' </summary>
        Private _BirthDate As System.DateTime
        ''' <summary>
        ''' A Short holds -32768 to 32767, and the setter does no range check of its own.
        ''' </summary>
        Private _Height As Short
        ''' <summary>
        ''' Required by the model but stored exactly as given. The setter checks no format, so
        ''' whatever text arrives is reported and kept.
        ''' </summary>
        Private _EmailAddress As String
        ''' <summary>
        ''' Required by the model and passed to CreatetbClientItem. It is stored as plain text with
        ''' no format rule in this class.
        ''' </summary>
        Private _PhoneNumber1 As String
        ''' <summary>
        ''' CreatetbClientItem has no parameter for this field, so a factory-made client starts with
        ''' Nothing here. It changes only through the property or the details interface.
        ''' </summary>
        Private _PhoneNumber2 As String
        ''' <summary>
        ''' Required by the model and set by the factory. It is free text with no constraint in this
        ''' class.
        ''' </summary>
        Private _JobOrPosition As String
        ''' <summary>
        ''' Optional in the model, so the factory takes no argument for it and a new client holds
        ''' Nothing here.
        ''' </summary>
        Private _Address As String
        ''' <summary>
        ''' Required, unlike Address. The factory therefore sets City but leaves Address unset.
        ''' </summary>
        Private _City As String
        ''' <summary>
        ''' Optional text that the factory leaves as Nothing. No format is checked here.
        ''' </summary>
        Private _BINumber As String
        ''' <summary>
        ''' Optional like BINumber, and likewise stored with no validation or normalization.
        ''' </summary>
        Private _TaxNumber As String
        ''' <summary>
        ''' Required by the model and, as a DateTime, never Nothing. No ordering between this date
        ''' and BirthDate is checked here.
        ''' </summary>
        Private _ExperienceDate As System.DateTime
        ''' <summary>
        ''' Stored as a string, not a Boolean. This class places no rule on its contents.
        ''' </summary>
        Private _HasSubscribed As String
        ''' <summary>
        ''' Non-nullable key, so every client refers to a media channel. It is zero until assigned.
        ''' </summary>
        Private _tbClientItem_tbMediaChannel As Integer
        ''' <summary>
        ''' UnderwareSize and VestSize are required by the model and are factory parameters. The
        ''' three electrode size fields after them are optional and start as Nothing.
        ''' </summary>
        Private _UnderwareSize As String
        ''' <summary>
        ''' Stored as free text. Sizes are not checked against any list in this class.
        ''' </summary>
        Private _VestSize As String
        ''' <summary>
        ''' The first of three optional electrode sizes. The factory never sets any of them.
        ''' </summary>
        Private _ElectrodeGluteoSize As String
        Private _ElectrodeLegsSize As String
        Private _ElectrodeArmsSize As String
        ''' <summary>
        ''' Optional free text. No length limit is enforced in this class.
        ''' </summary>
        Private _Observations As String
        ''' <summary>
        ''' Nullable key; Nothing means the client has no preferred service.
        ''' </summary>
        Private _tbClientItem_tbSaleService As System.Nullable(Of Integer)
        ''' <summary>
        ''' Audit field, left Nothing by the constructor and the factory. It changes only through
        ''' the public CreatedBy property, including when written via the audit interface, which
        ''' forwards to that property.
        ''' </summary>
        Private _CreatedBy As String
        ''' <summary>
        ''' Stays Nothing until the audit stamps are written through
        ''' ICreatedModifiedPropertiesImplementation or the public property.
        ''' </summary>
        Private _Created As System.Nullable(Of System.DateTimeOffset)
        ''' <summary>
        ''' Pairs with CreatedBy. All four audit fields are nullable in the model, and none of them
        ''' is a factory parameter.
        ''' </summary>
        Private _ModifiedBy As String
        ''' <summary>
        ''' A DateTimeOffset keeps the offset from UTC together with the time, so stamps written
        ''' from different time zones still compare correctly.
        ''' </summary>
        Private _Modified As System.Nullable(Of System.DateTimeOffset)
        ''' <summary>
        ''' Marked IsNullable:=False in the model, but a new instance holds Nothing until assigned.
        ''' </summary>
        Private _RowVersion As Byte()
        ''' <summary>
        ''' Set only by InitializeImpl, and every method that notifies the host checks it for
        ''' Nothing first. It carries no DataMember mark, so the data contract serializer does not
        ''' write it, and a deserialized instance starts without a host.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

#End Region

#Region "Construction"

        ''' <summary>
        ''' Entity Framework and the serializers need a parameterless constructor. An instance made
        ''' this way has Nothing in every string, DateTime.MinValue in both dates, and zero in
        ''' Height and in the media channel key, even where the model marks them non-nullable.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Takes one argument for the key, one for each other scalar the model marks
        ''' IsNullable:=False, and one for the row version. PhoneNumber2, Address, BINumber,
        ''' TaxNumber, the three electrode sizes, Observations, the preferred service key and the
        ''' four audit fields stay Nothing. Values go through the property setters, so Entity
        ''' Framework change notifications fire, but no host is attached yet.
        ''' </summary>
        Public Shared Function CreatetbClientItem(id As Integer, name As String, sex As String, birthDate As System.DateTime, height As Short, emailAddress As String, phoneNumber1 As String, jobOrPosition As String, city As String, experienceDate As System.DateTime, hasSubscribed As String, tbClientItem_tbMediaChannel As Integer, underwareSize As String, vestSize As String, rowVersion As Byte()) As tbClientItem
            ' Starts from the parameterless constructor, so every field holds its default before
            ' the assignments below. Each assignment then goes through the public setter rather
            ' than the field.
            Dim newItem As tbClientItem = New tbClientItem()
            ' With id = 0 the key setter finds the default 0 already stored and reports nothing.
            ' With id = 7 it reports Id changing and changed. No host is attached yet, so only
            ' Entity Framework hears about it.
            newItem.Id = id
            ' Neither this string nor the ones below are checked for Nothing. Passing Nothing for
            ' a field the model marks required still produces an instance.
            newItem.Name = name
            newItem.Sex = sex
            newItem.BirthDate = birthDate
            ' height is already a Short, so no narrowing happens here. A caller converting from
            ' Integer meets any overflow in its own conversion, for example with 40000, before
            ' this line runs.
            newItem.Height = height
            newItem.EmailAddress = emailAddress
            newItem.PhoneNumber1 = phoneNumber1
            newItem.JobOrPosition = jobOrPosition
            newItem.City = city
            newItem.ExperienceDate = experienceDate
            newItem.HasSubscribed = hasSubscribed
            ' Besides its two reports, this setter calls OntbClientItem_tbMediaChannelChanged,
            ' which does nothing yet because __host is still Nothing. Passing 0 leaves the stored
            ' value the same but is still reported, since this setter does not compare.
            newItem.tbClientItem_tbMediaChannel = tbClientItem_tbMediaChannel
            newItem.UnderwareSize = underwareSize
            newItem.VestSize = vestSize
            ' rowVersion is the last required value. The setter accepts Nothing here even though
            ' the model marks RowVersion non-null.
            newItem.RowVersion = rowVersion
            ' The returned entity has no host and has not been attached to any context. Only the
            ' media channel key value is set, and no related entity is loaded into tbMediaChannel
            ' by this method.
            Return newItem
        End Function

#End Region

#Region "Scalar properties"

        ''' <summary>
        ''' The entity key. Its setter is the only scalar setter guarded by an equality check.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Id As Integer
            Get
                Return _Id
            End Get
            Set(value As Integer)
                ' Only the key setter compares before reporting. Entity Framework rejects a
                ' reported change to a key property on an entity it already tracks. Assigning the
                ' same Id again therefore stays silent, while a different value is still reported
                ' and still subject to that rule.
                If Not (_Id = value) Then
                    ' The changing report comes before the field is written, so the change tracker
                    ' can still read the old key. Swapping the two steps would let it see only the
                    ' new value.
                    ReportPropertyChanging("Id")
                    _Id = value
                    ' ReportPropertyChanged ends in OnPropertyChanged, which passes "Id" on to the
                    ' host once one is attached.
                    ReportPropertyChanged("Id")
                End If
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=False is model metadata only; this setter itself accepts Nothing.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Name As String
            Get
                ' Returns the stored reference as is. A client whose name was never set returns
                ' Nothing.
                Return _Name
            End Get
            Set(value As String)
                ' Unlike Id, this setter and the other scalar setters report a change on every
                ' assignment, even when the new value equals the old one.
                ReportPropertyChanging("Name")
                ' For example, setting Name from "A" to "A" still sends both reports, plus a host
                ' notification when a host is attached.
                _Name = value
                ReportPropertyChanged("Name")
            End Set
        End Property

        ''' <summary>
        ''' Required in the model. Like Name, every assignment sends both reports and, once a host
        ''' is attached, a host notification under "Sex".
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Sex As String
            Get
                Return _Sex
            End Get
            Set(value As String)
                ReportPropertyChanging("Sex")
                _Sex = value
                ReportPropertyChanged("Sex")
            End Set
        End Property

        ''' <summary>
        ''' A value type property. Assigning Nothing from VB stores DateTime.MinValue, because VB
        ''' turns Nothing into a structure's default value.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property BirthDate As System.DateTime
            Get
                Return _BirthDate
            End Get
            Set(value As System.DateTime)
                ReportPropertyChanging("BirthDate")
                _BirthDate = value
                ReportPropertyChanged("BirthDate")
            End Set
        End Property

        ''' <summary>
        ''' Short in code and Int16 in the details interface are the same type, so HeightImpl
        ''' forwards the value without conversion.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Height As Short
            Get
                Return _Height
            End Get
            Set(value As Short)
                ' The setter reports any Short, including zero and negative values, without
                ' checking it.
                ReportPropertyChanging("Height")
                _Height = value
                ReportPropertyChanged("Height")
            End Set
        End Property

        ''' <summary>
        ''' Required text with no format check; the change is reported under "EmailAddress".
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property EmailAddress As String
            Get
                Return _EmailAddress
            End Get
            Set(value As String)
                ReportPropertyChanging("EmailAddress")
                _EmailAddress = value
                ReportPropertyChanged("EmailAddress")
            End Set
        End Property

        ''' <summary>
        ''' Required text, reported under "PhoneNumber1" on every assignment.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property PhoneNumber1 As String
            Get
                Return _PhoneNumber1
            End Get
            Set(value As String)
                ReportPropertyChanging("PhoneNumber1")
                _PhoneNumber1 = value
                ReportPropertyChanged("PhoneNumber1")
            End Set
        End Property

        ''' <summary>
        ''' Optional, unlike PhoneNumber1.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property PhoneNumber2 As String
            Get
                ' Returns Nothing for factory-made clients until a second number is assigned.
                Return _PhoneNumber2
            End Get
            Set(value As String)
                ReportPropertyChanging("PhoneNumber2")
                _PhoneNumber2 = value
                ReportPropertyChanged("PhoneNumber2")
            End Set
        End Property

        ''' <summary>
        ''' Required free text, set by the factory.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property JobOrPosition As String
            Get
                Return _JobOrPosition
            End Get
            Set(value As String)
                ReportPropertyChanging("JobOrPosition")
                _JobOrPosition = value
                ReportPropertyChanged("JobOrPosition")
            End Set
        End Property

        ''' <summary>
        ''' Optional, so Nothing is a valid stored value for the model as well as for this setter.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Address As String
            Get
                Return _Address
            End Get
            Set(value As String)
                ReportPropertyChanging("Address")
                _Address = value
                ReportPropertyChanged("Address")
            End Set
        End Property

        ''' <summary>
        ''' Required, and a factory parameter.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property City As String
            Get
                Return _City
            End Get
            Set(value As String)
                ReportPropertyChanging("City")
                _City = value
                ReportPropertyChanged("City")
            End Set
        End Property

        ''' <summary>
        ''' Optional; the factory leaves it as Nothing.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property BINumber As String
            Get
                Return _BINumber
            End Get
            Set(value As String)
                ReportPropertyChanging("BINumber")
                _BINumber = value
                ReportPropertyChanged("BINumber")
            End Set
        End Property

        ''' <summary>
        ''' Optional; reported under "TaxNumber" like the other scalars.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property TaxNumber As String
            Get
                Return _TaxNumber
            End Get
            Set(value As String)
                ReportPropertyChanging("TaxNumber")
                _TaxNumber = value
                ReportPropertyChanged("TaxNumber")
            End Set
        End Property

        ''' <summary>
        ''' Required DateTime. Like BirthDate, it cannot hold Nothing, and assigning Nothing stores
        ''' DateTime.MinValue.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property ExperienceDate As System.DateTime
            Get
                Return _ExperienceDate
            End Get
            Set(value As System.DateTime)
                ReportPropertyChanging("ExperienceDate")
                _ExperienceDate = value
                ReportPropertyChanged("ExperienceDate")
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the exact string stored, so any text, Nothing included, can come back
        ''' to callers. No Boolean is parsed in either direction.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property HasSubscribed As String
            Get
                Return _HasSubscribed
            End Get
            Set(value As String)
                ReportPropertyChanging("HasSubscribed")
                _HasSubscribed = value
                ReportPropertyChanged("HasSubscribed")
            End Set
        End Property

        ''' <summary>
        ''' Foreign-key scalar behind the tbMediaChannel navigation property. Both belong to the
        ''' relationship tbClientItem_tbMediaChannel. One assignment can produce two host
        ''' notifications, as traced in the setter.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property tbClientItem_tbMediaChannel As Integer
            Get
                Return _tbClientItem_tbMediaChannel
            End Get
            Set(value As Integer)
                ' Reported under the scalar's own name. The navigation notification follows in
                ' OntbClientItem_tbMediaChannelChanged.
                ReportPropertyChanging("tbClientItem_tbMediaChannel")
                ' Trace with a host attached: setting the key to 4 sends the changing report and
                ' stores 4. ReportPropertyChanged then reaches OnPropertyChanged and the host
                ' hears "tbClientItem_tbMediaChannel". Finally the hook tells the host
                ' "tbMediaChannel".
                _tbClientItem_tbMediaChannel = value
                ReportPropertyChanged("tbClientItem_tbMediaChannel")
                ' Runs after the new key is stored and reported, so anything reacting to the
                ' tbMediaChannel notification already sees the new key.
                OntbClientItem_tbMediaChannelChanged()
            End Set
        End Property

        ''' <summary>
        ''' Called only from the key setter above, not from the tbMediaChannel navigation setter.
        ''' tbMediaChannelImpl sends its own host notification instead.
        ''' </summary>
        Private Sub OntbClientItem_tbMediaChannelChanged()
            ' ReportPropertyChanged for the scalar key already reaches the host through
            ' OnPropertyChanged. This extra call also tells the host that the navigation property
            ' tbMediaChannel changed, so views showing the related channel refresh.
            If __host IsNot Nothing Then __host.RaisePropertyChanged("tbMediaChannel")
        End Sub

        ''' <summary>
        ''' Required size text, set by the factory.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property UnderwareSize As String
            Get
                Return _UnderwareSize
            End Get
            Set(value As String)
                ReportPropertyChanging("UnderwareSize")
                _UnderwareSize = value
                ReportPropertyChanged("UnderwareSize")
            End Set
        End Property

        ''' <summary>
        ''' Required size text, set by the factory, with no list of valid sizes checked here.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property VestSize As String
            Get
                Return _VestSize
            End Get
            Set(value As String)
                ReportPropertyChanging("VestSize")
                _VestSize = value
                ReportPropertyChanged("VestSize")
            End Set
        End Property

        ''' <summary>
        ''' Optional, like the other two electrode sizes. The factory never sets it.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property ElectrodeGluteoSize As String
            Get
                Return _ElectrodeGluteoSize
            End Get
            Set(value As String)
                ReportPropertyChanging("ElectrodeGluteoSize")
                _ElectrodeGluteoSize = value
                ReportPropertyChanged("ElectrodeGluteoSize")
            End Set
        End Property

        ''' <summary>
        ''' Optional size text with the same behavior as ElectrodeGluteoSize.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property ElectrodeLegsSize As String
            Get
                Return _ElectrodeLegsSize
            End Get
            Set(value As String)
                ReportPropertyChanging("ElectrodeLegsSize")
                _ElectrodeLegsSize = value
                ReportPropertyChanged("ElectrodeLegsSize")
            End Set
        End Property

        ''' <summary>
        ''' Optional size text with the same behavior as the other electrode sizes.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property ElectrodeArmsSize As String
            Get
                Return _ElectrodeArmsSize
            End Get
            Set(value As String)
                ReportPropertyChanging("ElectrodeArmsSize")
                _ElectrodeArmsSize = value
                ReportPropertyChanged("ElectrodeArmsSize")
            End Set
        End Property

        ''' <summary>
        ''' Optional free text, reported on every assignment.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Observations As String
            Get
                Return _Observations
            End Get
            Set(value As String)
                ReportPropertyChanging("Observations")
                _Observations = value
                ReportPropertyChanged("Observations")
            End Set
        End Property

        ''' <summary>
        ''' Nullable key behind PreferredService. Assigning Nothing stores an empty Nullable and
        ''' still sends every notification, including the host notice for PreferredService.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property tbClientItem_tbSaleService As System.Nullable(Of Integer)
            Get
                Return _tbClientItem_tbSaleService
            End Get
            Set(value As System.Nullable(Of Integer))
                ReportPropertyChanging("tbClientItem_tbSaleService")
                ' Example: changing the key from 2 to Nothing sends the changing report, stores
                ' Nothing and sends the changed report. The hook below then tells the host
                ' "PreferredService".
                _tbClientItem_tbSaleService = value
                ReportPropertyChanged("tbClientItem_tbSaleService")
                ' Runs after the new key is stored and reported, so anything reacting to the
                ' PreferredService notification already sees the new key.
                OntbClientItem_tbSaleServiceChanged()
            End Set
        End Property

        ''' <summary>
        ''' Called only from the key setter. The PreferredService navigation setter does not call
        ''' it; PreferredServiceImpl raises the same name itself.
        ''' </summary>
        Private Sub OntbClientItem_tbSaleServiceChanged()
            ' The foreign key is named after tbSaleService, but its navigation property is
            ' PreferredService. The host must therefore be told about "PreferredService". A
            ' mismatched string leaves bindings on the preferred service stale after the key
            ' changes.
            If __host IsNot Nothing Then __host.RaisePropertyChanged("PreferredService")
        End Sub

        ''' <summary>
        ''' Nullable in the model and absent from the factory. Writes here are change-tracked like
        ''' any other scalar.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property CreatedBy As String
            Get
                Return _CreatedBy
            End Get
            Set(value As String)
                ReportPropertyChanging("CreatedBy")
                _CreatedBy = value
                ReportPropertyChanged("CreatedBy")
            End Set
        End Property

        ''' <summary>
        ''' Nothing means no creation time has been stamped yet; the setter accepts it and reports
        ''' it.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Created As System.Nullable(Of System.DateTimeOffset)
            Get
                Return _Created
            End Get
            Set(value As System.Nullable(Of System.DateTimeOffset))
                ReportPropertyChanging("Created")
                _Created = value
                ReportPropertyChanged("Created")
            End Set
        End Property

        ''' <summary>
        ''' Nullable text, written through this setter even when the audit interface is used.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property ModifiedBy As String
            Get
                Return _ModifiedBy
            End Get
            Set(value As String)
                ReportPropertyChanging("ModifiedBy")
                _ModifiedBy = value
                ReportPropertyChanged("ModifiedBy")
            End Set
        End Property

        ''' <summary>
        ''' Nullable timestamp; every write, including one that repeats the current value, is
        ''' reported.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
        <System.Runtime.Serialization.DataMember()>
        Public Property Modified As System.Nullable(Of System.DateTimeOffset)
            Get
                Return _Modified
            End Get
            Set(value As System.Nullable(Of System.DateTimeOffset))
                ReportPropertyChanging("Modified")
                _Modified = value
                ReportPropertyChanged("Modified")
            End Set
        End Property

        ''' <summary>
        ''' Required binary value, set by the factory from its last argument.
        ''' </summary>
        <System.Data.Entity.Core.Objects.DataClasses.EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property RowVersion As Byte()
            Get
                ' Reads pass through StructuralObject.GetValidValue, but the setter stores the
                ' array reference as given. Get and set do not take the same path.
                Return System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
            End Get
            Set(value As Byte())
                ' The setter does not compare arrays, so assigning the same array again still
                ' sends both reports.
                ReportPropertyChanging("RowVersion")
                _RowVersion = value
                ReportPropertyChanged("RowVersion")
            End Set
        End Property

#End Region

#Region "Navigation properties"

        ''' <summary>
        ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from following the
        ''' relationship. DataMember still lets the data contract serializer include it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientItem_tbMediaChannel", "tbMediaChannel")>
        Public Property tbMediaChannel As LightSwitchApplication.Implementation.tbMediaChannel
            Get
                ' The relationship is looked up by its namespace-qualified name plus the target
                ' role. Both strings must match the attribute above exactly, or the lookup fails
                ' at run time.
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbMediaChannel)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbMediaChannel").Value
            End Get
            Set(value As LightSwitchApplication.Implementation.tbMediaChannel)
                ' Setting Value on the reference is how this setter changes the relationship. The
                ' setter itself sends no report and calls no host hook, so a direct assignment
                ' here does not notify the host through this class.
                DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbMediaChannel)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbMediaChannel").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Browsable(False) hides the raw EntityReference from property grids; tbMediaChannel is
        ''' the member for normal use.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property tbMediaChannelReference As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of LightSwitchApplication.Implementation.tbMediaChannel)
            Get
                ' Returns the EntityReference object itself rather than its Value, so callers can
                ' load it or inspect it without going through tbMediaChannel.
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbMediaChannel)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbMediaChannel")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of LightSwitchApplication.Implementation.tbMediaChannel))
                ' Nothing is ignored, so a serializer that supplies no reference leaves the
                ' current one in place. The relationship name and role must match the
                ' EdmRelationshipNavigationProperty on tbMediaChannel.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LightSwitchApplication.Implementation.tbMediaChannel)("LightSwitchApplication.tbClientItem_tbMediaChannel", "tbMediaChannel", value)
            End Set
        End Property

        ''' <summary>
        ''' Collection side of tbClientItem_tbClientObjective. There is no separate Reference
        ''' property for it, because the getter already returns the EntityCollection itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientItem_tbClientObjective", "tbClientObjective")>
        Public Property tbClientObjectivesCollection As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientObjective)
            Get
                ' Looks up the collection by the qualified relationship name and the role
                ' tbClientObjective; both must match the attribute above.
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LightSwitchApplication.Implementation.tbClientObjective)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientObjective")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientObjective))
                ' Nothing is ignored. A non-null value is handed to InitializeRelatedCollection
                ' under this relationship name and role.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LightSwitchApplication.Implementation.tbClientObjective)("LightSwitchApplication.tbClientItem_tbClientObjective", "tbClientObjective", value)
            End Set
        End Property

        ''' <summary>
        ''' Same shape as tbClientObjectivesCollection, for the relationship
        ''' tbClientItem_tbFitnessEvaluation. The name strings in the getter and setter must match
        ''' this attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientItem_tbFitnessEvaluation", "tbFitnessEvaluation")>
        Public Property tbFitnessEvaluations As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbFitnessEvaluation)
            Get
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LightSwitchApplication.Implementation.tbFitnessEvaluation)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbFitnessEvaluation")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbFitnessEvaluation))
                ' Nothing is ignored here too, so a serializer that supplies no collection leaves
                ' the current one in place.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LightSwitchApplication.Implementation.tbFitnessEvaluation)("LightSwitchApplication.tbClientItem_tbFitnessEvaluation", "tbFitnessEvaluation", value)
            End Set
        End Property

        ''' <summary>
        ''' Follows the same collection pattern for the relationship tbClientItem_tbClientMihaLevel
        ''' and the role tbClientMihaLevel.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientItem_tbClientMihaLevel", "tbClientMihaLevel")>
        Public Property tbClientMihaLevelsCollection As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientMihaLevel)
            Get
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LightSwitchApplication.Implementation.tbClientMihaLevel)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientMihaLevel")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientMihaLevel))
                ' A non-null collection is passed to InitializeRelatedCollection under the same
                ' names the getter uses; Nothing is ignored.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LightSwitchApplication.Implementation.tbClientMihaLevel)("LightSwitchApplication.tbClientItem_tbClientMihaLevel", "tbClientMihaLevel", value)
            End Set
        End Property

        ''' <summary>
        ''' This relationship is named with the payment end first, unlike the other client
        ''' relationships. The getter and setter below must use the name exactly as written here.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientPayment_tbClientItem", "tbClientPayment")>
        Public Property tbClientPayments As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientPayment)
            Get
                ' Both strings keep the payment-first order: the relationship
                ' "LightSwitchApplication.tbClientPayment_tbClientItem" and the role
                ' "tbClientPayment".
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LightSwitchApplication.Implementation.tbClientPayment)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientPayment")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of LightSwitchApplication.Implementation.tbClientPayment))
                ' Uses the same payment-first relationship name as the getter; a non-null value
                ' only.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LightSwitchApplication.Implementation.tbClientPayment)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientPayment", value)
            End Set
        End Property

        ''' <summary>
        ''' Navigation property for the optional service relationship tbClientItem_tbSaleService.
        ''' Its key is the nullable tbClientItem_tbSaleService scalar, and the property name differs
        ''' from the role name tbSaleService.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnore()>
        <System.Xml.Serialization.SoapIgnore()>
        <System.Runtime.Serialization.DataMember()>
        <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationProperty("LightSwitchApplication", "tbClientItem_tbSaleService", "tbSaleService")>
        Public Property PreferredService As LightSwitchApplication.Implementation.tbSaleService
            Get
                ' The role passed here is "tbSaleService", the name of the target end, not the
                ' property name PreferredService.
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbSaleService)("LightSwitchApplication.tbClientItem_tbSaleService", "tbSaleService").Value
            End Get
            Set(value As LightSwitchApplication.Implementation.tbSaleService)
                ' Like the tbMediaChannel setter, this only sets Value. For changes made through
                ' the details interface, the host notification comes from PreferredServiceImpl.
                DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbSaleService)("LightSwitchApplication.tbClientItem_tbSaleService", "tbSaleService").Value = value
            End Set
        End Property

        ''' <summary>
        ''' Raw reference behind PreferredService, hidden from property grids in the same way as
        ''' tbMediaChannelReference.
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        <System.Runtime.Serialization.DataMember()>
        Public Property PreferredServiceReference As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of LightSwitchApplication.Implementation.tbSaleService)
            Get
                ' Returns the EntityReference itself, under the same relationship name and role as
                ' PreferredService.
                Return DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of LightSwitchApplication.Implementation.tbSaleService)("LightSwitchApplication.tbClientItem_tbSaleService", "tbSaleService")
            End Get
            Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of LightSwitchApplication.Implementation.tbSaleService))
                ' As with tbMediaChannelReference, Nothing is ignored. The names must match the
                ' relationship attribute on PreferredService.
                If value IsNot Nothing Then DirectCast(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of LightSwitchApplication.Implementation.tbSaleService)("LightSwitchApplication.tbClientItem_tbSaleService", "tbSaleService", value)
            End Set
        End Property

#End Region

#Region "ICreatedModifiedPropertiesImplementation.Modified"

        ''' <summary>
        ''' The audit interface writes through the public property. Stamping Modified is therefore
        ''' change-tracked and reaches the host like any user edit.
        ''' </summary>
        Private Property CreatedModifiedModifiedImpl As System.Nullable(Of DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
            Get
                ' Returns the public property's value, so a stamp that was never set reads back as
                ' Nothing.
                Return Me.Modified
            End Get
            Set(value As System.Nullable(Of DateTimeOffset))
                ' Example: writing a stamp here calls the Modified setter. That setter sends both
                ' reports and then tells the host "Modified" through OnPropertyChanged.
                Me.Modified = value
            End Set
        End Property

#End Region

#Region "ICreatedModifiedPropertiesImplementation.ModifiedBy"

        ''' <summary>
        ''' Forwards the name of the modifying user unchanged. Nothing in this class fills it in on
        ''' its own.
        ''' </summary>
        Private Property CreatedModifiedModifiedByImpl As System.String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
            Set(value As System.String)
                Me.ModifiedBy = value
            End Set
        End Property

#End Region

#Region "ICreatedModifiedPropertiesImplementation.Created"

        ''' <summary>
        ''' Writes Created through its public setter. The details interface exposes Created
        ''' read-only, but this interface member can change it.
        ''' </summary>
        Private Property CreatedModifiedCreatedImpl As System.Nullable(Of DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Me.Created
            End Get
            Set(value As System.Nullable(Of DateTimeOffset))
                Me.Created = value
            End Set
        End Property

#End Region

#Region "ICreatedModifiedPropertiesImplementation.CreatedBy"

        ''' <summary>
        ''' Pairs with CreatedImpl. A Nothing value is stored and reported like any other.
        ''' </summary>
        Private Property CreatedModifiedCreatedByImpl As System.String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
            Set(value As System.String)
                Me.CreatedBy = value
            End Set
        End Property

#End Region

#Region "Property: Id - System.Int32"

        ''' <summary>
        ''' Every Impl member forwards to the public property. Writes made through the interface
        ''' therefore take the same change-tracking path as direct writes.
        ''' </summary>
        Private Property IdImpl As System.Int32 Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Id
            Get
                ' Reads go straight to the public getter, which returns the backing field.
                Return Me.Id
            End Get
            Set(value As System.Int32)
                ' Writes through the interface meet the same equality guard, so assigning the
                ' current Id sends nothing.
                Me.Id = value
            End Set
        End Property

#End Region

#Region "Property: Name - System.String"

        ''' <summary>
        ''' Unlike IdImpl, writes here are always reported, because the Name setter has no equality
        ''' check.
        ''' </summary>
        Private Property NameImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Name
            Get
                Return Me.Name
            End Get
            Set(value As System.String)
                Me.Name = value
            End Set
        End Property

#End Region

#Region "Property: Sex - System.String"

        Private Property SexImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Sex
            Get
                Return Me.Sex
            End Get
            Set(value As System.String)
                Me.Sex = value
            End Set
        End Property

#End Region

#Region "Property: BirthDate - System.DateTime"

        ''' <summary>
        ''' The interface type is System.DateTime, so the value passes through unchanged in both
        ''' directions.
        ''' </summary>
        Private Property BirthDateImpl As System.DateTime Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.BirthDate
            Get
                Return Me.BirthDate
            End Get
            Set(value As System.DateTime)
                Me.BirthDate = value
            End Set
        End Property

#End Region

#Region "Property: Height - System.Int16"

        ''' <summary>
        ''' Int16 and Short name the same type, so no conversion happens in either direction.
        ''' </summary>
        Private Property HeightImpl As System.Int16 Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Height
            Get
                Return Me.Height
            End Get
            Set(value As System.Int16)
                Me.Height = value
            End Set
        End Property

#End Region

#Region "Property: EmailAddress - System.String"

        Private Property EmailAddressImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.EmailAddress
            Get
                Return Me.EmailAddress
            End Get
            Set(value As System.String)
                ' Stores the text as given; no format check happens on this path either.
                Me.EmailAddress = value
            End Set
        End Property

#End Region

#Region "Property: PhoneNumber1 - System.String"

        Private Property PhoneNumber1Impl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.PhoneNumber1
            Get
                Return Me.PhoneNumber1
            End Get
            Set(value As System.String)
                Me.PhoneNumber1 = value
            End Set
        End Property

#End Region

#Region "Property: PhoneNumber2 - System.String"

        ''' <summary>
        ''' Writing Nothing here clears the optional second number, and the change is reported like
        ''' any other.
        ''' </summary>
        Private Property PhoneNumber2Impl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.PhoneNumber2
            Get
                Return Me.PhoneNumber2
            End Get
            Set(value As System.String)
                Me.PhoneNumber2 = value
            End Set
        End Property

#End Region

#Region "Property: JobOrPosition - System.String"

        Private Property JobOrPositionImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.JobOrPosition
            Get
                Return Me.JobOrPosition
            End Get
            Set(value As System.String)
                Me.JobOrPosition = value
            End Set
        End Property

#End Region

#Region "Property: Address - System.String"

        ''' <summary>
        ''' Address is optional, so Nothing through this member is a valid value in the model.
        ''' </summary>
        Private Property AddressImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Address
            Get
                Return Me.Address
            End Get
            Set(value As System.String)
                Me.Address = value
            End Set
        End Property

#End Region

#Region "Property: City - System.String"

        Private Property CityImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.City
            Get
                Return Me.City
            End Get
            Set(value As System.String)
                ' City is required by the model, but this path accepts Nothing just as the public
                ' setter does.
                Me.City = value
            End Set
        End Property

#End Region

#Region "Property: BINumber - System.String"

        Private Property BINumberImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.BINumber
            Get
                Return Me.BINumber
            End Get
            Set(value As System.String)
                Me.BINumber = value
            End Set
        End Property

#End Region

#Region "Property: TaxNumber - System.String"

        Private Property TaxNumberImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.TaxNumber
            Get
                Return Me.TaxNumber
            End Get
            Set(value As System.String)
                Me.TaxNumber = value
            End Set
        End Property

#End Region

#Region "Property: ExperienceDate - System.DateTime"

        Private Property ExperienceDateImpl As System.DateTime Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.ExperienceDate
            Get
                Return Me.ExperienceDate
            End Get
            Set(value As System.DateTime)
                Me.ExperienceDate = value
            End Set
        End Property

#End Region

#Region "Property: HasSubscribed - System.String"

        ''' <summary>
        ''' Forwards the string unchanged. No Boolean is parsed on the way in or out.
        ''' </summary>
        Private Property HasSubscribedImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.HasSubscribed
            Get
                Return Me.HasSubscribed
            End Get
            Set(value As System.String)
                Me.HasSubscribed = value
            End Set
        End Property

#End Region

#Region "Property: UnderwareSize - System.String"

        Private Property UnderwareSizeImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.UnderwareSize
            Get
                Return Me.UnderwareSize
            End Get
            Set(value As System.String)
                ' Required size text forwarded to the public setter, which reports every write.
                Me.UnderwareSize = value
            End Set
        End Property

#End Region

#Region "Property: VestSize - System.String"

        Private Property VestSizeImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.VestSize
            Get
                Return Me.VestSize
            End Get
            Set(value As System.String)
                Me.VestSize = value
            End Set
        End Property

#End Region

#Region "Property: ElectrodeGluteoSize - System.String"

        Private Property ElectrodeGluteoSizeImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.ElectrodeGluteoSize
            Get
                Return Me.ElectrodeGluteoSize
            End Get
            Set(value As System.String)
                ' Optional electrode size; Nothing written here is stored and reported.
                Me.ElectrodeGluteoSize = value
            End Set
        End Property

#End Region

#Region "Property: ElectrodeLegsSize - System.String"

        Private Property ElectrodeLegsSizeImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.ElectrodeLegsSize
            Get
                Return Me.ElectrodeLegsSize
            End Get
            Set(value As System.String)
                Me.ElectrodeLegsSize = value
            End Set
        End Property

#End Region

#Region "Property: ElectrodeArmsSize - System.String"

        Private Property ElectrodeArmsSizeImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.ElectrodeArmsSize
            Get
                Return Me.ElectrodeArmsSize
            End Get
            Set(value As System.String)
                Me.ElectrodeArmsSize = value
            End Set
        End Property

#End Region

#Region "Property: Observations - System.String"

        Private Property ObservationsImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Observations
            Get
                Return Me.Observations
            End Get
            Set(value As System.String)
                ' Optional notes forwarded unchanged to the public setter.
                Me.Observations = value
            End Set
        End Property

#End Region

#Region "Property: CreatedBy - System.String"

        ''' <summary>
        ''' The details interface exposes the four audit fields read-only. They can still be written
        ''' through ICreatedModifiedPropertiesImplementation or the public properties.
        ''' </summary>
        Private ReadOnly Property CreatedByImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.CreatedBy
            Get
                Return Me.CreatedBy
            End Get
        End Property

#End Region

#Region "Property: Created - System.Nullable(Of DateTimeOffset)"

        Private ReadOnly Property CreatedImpl As System.Nullable(Of DateTimeOffset) Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Created
            Get
                ' Read-only view of the creation stamp; Nothing until a stamp is written.
                Return Me.Created
            End Get
        End Property

#End Region

#Region "Property: ModifiedBy - System.String"

        Private ReadOnly Property ModifiedByImpl As System.String Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.ModifiedBy
            Get
                Return Me.ModifiedBy
            End Get
        End Property

#End Region

#Region "Property: Modified - System.Nullable(Of DateTimeOffset)"

        Private ReadOnly Property ModifiedImpl As System.Nullable(Of DateTimeOffset) Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.Modified
            Get
                ' Returns the last modification stamp, or Nothing if none has been written.
                Return Me.Modified
            End Get
        End Property

#End Region

#Region "Property: RowVersion - System.Byte()"

        Private Property RowVersionImpl As System.Byte() Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.RowVersion
            Get
                ' Reads go through the public getter, so the value returned here comes from
                ' GetValidValue, not straight from the field.
                Return Me.RowVersion
            End Get
            Set(value As System.Byte())
                ' Writes go through the public setter and store the array as given, just like
                ' direct writes.
                Me.RowVersion = value
            End Set
        End Property

#End Region

#Region "Relationship property: tbMediaChannel - Microsoft.LightSwitch.Internal.IEntityImplementation"

        ''' <summary>
        ''' The interface works with IEntityImplementation rather than the concrete tbMediaChannel
        ''' class, so the getter widens the type and the setter has to cast.
        ''' </summary>
        Private Property tbMediaChannelImpl As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.tbMediaChannel
            Get
                ' Returns whatever the reference's Value holds, which is Nothing when no channel
                ' entity is present in the reference.
                Return Me.tbMediaChannel
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' DirectCast throws InvalidCastException if the value is an entity implementation
                ' of another type. Nothing passes the cast and clears the reference.
                Me.tbMediaChannel = DirectCast(value, LightSwitchApplication.Implementation.tbMediaChannel)
                ' Assigning the navigation property does not go through ReportPropertyChanged, so
                ' the host is notified here explicitly.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("tbMediaChannel")
            End Set
        End Property

#End Region

#Region "Relationship property: tbClientObjectivesCollection - System.Collections.IEnumerable"

        ''' <summary>
        ''' Exposed as a plain IEnumerable with no setter. The details interface can enumerate the
        ''' related objectives but cannot replace the collection.
        ''' </summary>
        Private ReadOnly Property tbClientObjectivesCollectionImpl As System.Collections.IEnumerable Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.tbClientObjectivesCollection
            Get
                ' Returns the EntityCollection typed as IEnumerable. Enumerating it walks the
                ' objectives the collection holds at that moment.
                Return Me.tbClientObjectivesCollection
            End Get
        End Property

#End Region

#Region "Relationship property: tbFitnessEvaluations - System.Collections.IEnumerable"

        Private ReadOnly Property tbFitnessEvaluationsImpl As System.Collections.IEnumerable Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.tbFitnessEvaluations
            Get
                ' Read-only, enumerable view of the fitness evaluations collection.
                Return Me.tbFitnessEvaluations
            End Get
        End Property

#End Region

#Region "Relationship property: tbClientMihaLevelsCollection - System.Collections.IEnumerable"

        Private ReadOnly Property tbClientMihaLevelsCollectionImpl As System.Collections.IEnumerable Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.tbClientMihaLevelsCollection
            Get
                ' Read-only, enumerable view of tbClientMihaLevelsCollection.
                Return Me.tbClientMihaLevelsCollection
            End Get
        End Property

#End Region

#Region "Relationship property: tbClientPayments - System.Collections.IEnumerable"

        Private ReadOnly Property tbClientPaymentsImpl As System.Collections.IEnumerable Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.tbClientPayments
            Get
                ' Read-only view of the payments collection, which comes from the payment-first
                ' relationship name.
                Return Me.tbClientPayments
            End Get
        End Property

#End Region

#Region "Relationship property: PreferredService - Microsoft.LightSwitch.Internal.IEntityImplementation"

        ''' <summary>
        ''' Same widening and cast as tbMediaChannelImpl, with tbSaleService as the concrete type.
        ''' </summary>
        Private Property PreferredServiceImpl As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.tbClientItem.DetailsClass.IImplementation.PreferredService
            Get
                ' Returns Nothing when the reference currently holds no service.
                Return Me.PreferredService
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Same rule as tbMediaChannelImpl: a value of another entity type fails the cast,
                ' and Nothing clears the preferred service. The host is notified under the
                ' navigation name PreferredService, not the key name.
                Me.PreferredService = DirectCast(value, LightSwitchApplication.Implementation.tbSaleService)
                ' Sent after the assignment, so a host reacting to it reads the new service.
                If __host IsNot Nothing Then __host.RaisePropertyChanged("PreferredService")
            End Set
        End Property

#End Region

#Region "IEntityImplementation"

        ''' <summary>
        ''' Nothing until InitializeImpl runs.
        ''' </summary>
        Private ReadOnly Property HostImpl As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                ' Returns the object last passed to InitializeImpl; nothing else sets __host.
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Until the host calls this, every host notification in this class is skipped. Changes
        ''' made on a fresh instance, for example by CreatetbClientItem, reach only Entity
        ''' Framework.
        ''' </summary>
        Private Sub InitializeImpl(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            ' A second call replaces the host without any check. Later notifications go only to
            ' the newest host.
            __host = host
        End Sub

        ''' <summary>
        ''' Every change reported through ReportPropertyChanged arrives here. The base class raises
        ''' PropertyChanged first, and the host is notified after it. Before Initialize has run,
        ''' __host is Nothing and only the Entity Framework notification happens.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            ' The base call runs first, so Entity Framework's PropertyChanged listeners are
            ' notified before the host.
            MyBase.OnPropertyChanged(propertyName)
            ' Example: a Name write with a host attached ends here with propertyName "Name", and
            ' the host gets that same string. No name is translated here, so navigation names are
            ' raised separately by the key hooks.
            If __host IsNot Nothing Then __host.RaisePropertyChanged(propertyName)
        End Sub

#End Region

#End Region

    End Class
End Namespace
