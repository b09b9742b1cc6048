' Defines the server-side Entity Framework class mapped to the EDM type
' LightSwitchApplication.tbSaleService. It holds a name and type, an optional Cost, a required
' PVP, a validation period, a session count, an active flag, notes, audit fields and a row
' version. Mapped setters bracket each field write with ReportPropertyChanging and
' ReportPropertyChanged, and OnPropertyChanged forwards every change to the LightSwitch host once
' Initialize has supplied it. Two navigation properties reach related tbClientPayment and
' tbClientItem collections through the RelationshipManager. Private members expose the same data
' through IImplementation, where the audit fields are read-only, and through
' ICreatedModifiedPropertiesImplementation, where they are writable.
Namespace Implementation
''' <summary>
''' DataContract with IsReference:=True preserves object identity, so an entity reached twice
''' through relationships is serialized once and then referenced.
''' </summary>
<Global.System.Serializable(),
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbSaleService"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"),
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
Public Class tbSaleService
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation
    Implements Global.Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation

    ''' <summary>
    ''' Backing fields for the mapped properties; each is written only inside its property setter,
    ''' between the two reporting calls.
    ''' </summary>
    Private _Id As Integer
    Private _Name As String
    Private _Type As String
    Private _Cost As System.Nullable(Of Decimal)
    ''' <summary>
    ''' _PVP is a non-nullable Decimal while _Cost is nullable, so a new object starts with PVP 0
    ''' and Cost Nothing.
    ''' </summary>
    Private _PVP As Decimal
    ''' <summary>
    ''' Short limits ValidationPeriod to the range -32768 through 32767.
    ''' </summary>
    Private _ValidationPeriod As Short
    Private _SessionsNumber As Decimal
    Private _IsActive As Boolean
    Private _Obs As String
    Private _CreatedBy As String
    ''' <summary>
    ''' The audit fields are all nullable, so a new object has no creator or timestamps until
    ''' something assigns them.
    ''' </summary>
    Private _Created As System.Nullable(Of System.DateTimeOffset)
    Private _ModifiedBy As String
    Private _Modified As System.Nullable(Of System.DateTimeOffset)
    Private _RowVersion As Byte()
    ''' <summary>
    ''' LightSwitch host, Nothing until Initialize runs; OnPropertyChanged checks it before use.
    ''' </summary>
    Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

    ''' <summary>
    ''' Takes a value for each of the eight properties declared IsNullable:=False; Cost, Obs and the
    ''' four audit fields stay Nothing.
    ''' </summary>
    Public Shared Function CreatetbSaleService(ByVal id As Integer, ByVal name As String, ByVal type As String, ByVal pVP As Decimal, ByVal validationPeriod As Short, ByVal sessionsNumber As Decimal, ByVal isActive As Boolean, ByVal rowVersion As Byte()) As tbSaleService
        Dim saleService As New tbSaleService()
        ' Since _Id starts at 0, passing id = 0 makes the Id setter skip its notifications, while
        ' each later assignment in this method does notify. None of them reach a host, because a
        ' new object has not yet been initialized with one.
        saleService.Id = id
        saleService.Name = name
        saleService.Type = type
        saleService.PVP = pVP
        saleService.ValidationPeriod = validationPeriod
        saleService.SessionsNumber = sessionsNumber
        saleService.IsActive = isActive
        saleService.RowVersion = rowVersion
        Return saleService
    End Function

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Id() As Integer
        Get
            Return _Id
        End Get
        Set(ByVal value As Integer)
            ' The key setter is the only one guarded by an inequality test. Assigning the current
            ' Id raises no Changing or Changed, but every other mapped setter reports even an
            ' unchanged value.
            If (_Id <> value) Then
                ReportPropertyChanging("Id")
                _Id = value
                ReportPropertyChanged("Id")
            End If
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ' Name and Type are declared non-nullable in the attribute, but the setter has no
            ' check of its own and stores Nothing if given it.
            ReportPropertyChanging("Name")
            _Name = value
            ReportPropertyChanged("Name")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Type")
            _Type = value
            ReportPropertyChanged("Type")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Cost() As System.Nullable(Of Decimal)
        Get
            Return _Cost
        End Get
        Set(ByVal value As System.Nullable(Of Decimal))
            ' Cost may be Nothing; PVP beside it cannot be, being a plain Decimal.
            ReportPropertyChanging("Cost")
            _Cost = value
            ReportPropertyChanged("Cost")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PVP() As Decimal
        Get
            Return _PVP
        End Get
        Set(ByVal value As Decimal)
            ' PVP reports even an unchanged value: setting 10 over 10 still produces one
            ' Changing/Changed pair.
            ReportPropertyChanging("PVP")
            _PVP = value
            ReportPropertyChanged("PVP")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ValidationPeriod() As Short
        Get
            Return _ValidationPeriod
        End Get
        Set(ByVal value As Short)
            ' The assignment happens after ReportPropertyChanging, so the previous value is still
            ' in the field when Entity Framework is told of the change.
            ReportPropertyChanging("ValidationPeriod")
            _ValidationPeriod = value
            ReportPropertyChanged("ValidationPeriod")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SessionsNumber() As Decimal
        Get
            Return _SessionsNumber
        End Get
        Set(ByVal value As Decimal)
            ' SessionsNumber is a Decimal rather than an integer type, so a fractional value such
            ' as 2.5 is stored unchanged.
            ReportPropertyChanging("SessionsNumber")
            _SessionsNumber = value
            ReportPropertyChanged("SessionsNumber")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IsActive() As Boolean
        Get
            Return _IsActive
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("IsActive")
            ' IsActive is a plain Boolean, so a new object starts False and has no third state,
            ' unlike the Nullable(Of Boolean) flags of Schedule1.
            _IsActive = value
            ReportPropertyChanged("IsActive")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Obs() As String
        Get
            Return _Obs
        End Get
        Set(ByVal value As String)
            ' Obs is nullable and has no length or content check here.
            ReportPropertyChanging("Obs")
            _Obs = value
            ReportPropertyChanged("Obs")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property CreatedBy() As String
        Get
            Return _CreatedBy
        End Get
        Set(ByVal value As String)
            ' The audit setters notify like any other mapped property; writes arriving through
            ' ICreatedModifiedPropertiesImplementation below end up in these same setters.
            ReportPropertyChanging("CreatedBy")
            _CreatedBy = value
            ReportPropertyChanged("CreatedBy")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Created() As System.Nullable(Of System.DateTimeOffset)
        Get
            Return _Created
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTimeOffset))
            ' Created and Modified hold DateTimeOffset values, so the offset is stored with the
            ' time.
            ReportPropertyChanging("Created")
            _Created = value
            ReportPropertyChanged("Created")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ModifiedBy() As String
        Get
            Return _ModifiedBy
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ModifiedBy")
            _ModifiedBy = value
            ReportPropertyChanged("ModifiedBy")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Modified() As System.Nullable(Of System.DateTimeOffset)
        Get
            Return _Modified
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTimeOffset))
            ReportPropertyChanging("Modified")
            _Modified = value
            ReportPropertyChanged("Modified")
        End Set
    End Property

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RowVersion() As Byte()
        Get
            ' The getter goes through StructuralObject.GetValidValue instead of returning
            ' _RowVersion directly, while the setter stores the array reference it is given.
            Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(_RowVersion)
        End Get
        Set(ByVal value As Byte())
            ReportPropertyChanging("RowVersion")
            _RowVersion = value
            ReportPropertyChanged("RowVersion")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the collection out of XML and SOAP serialization, while
    ''' DataMember keeps it in data contract serialization.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnore(),
     Global.System.Xml.Serialization.SoapIgnore(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientPayment_tbSaleService", "tbClientPayment")>
    Public Property tbClientPayments() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of tbClientPayment)
        Get
            ' No field backs the collection. Each read asks the RelationshipManager for the
            ' tbClientPayment end of the LightSwitchApplication.tbClientPayment_tbSaleService
            ' relationship, so the relationship name and role strings must match the EDM model
            ' exactly.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tbClientPayment)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbClientPayment")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of tbClientPayment))
            ' Assigning Nothing is ignored and leaves the current collection in place; only a
            ' non-null collection is handed on.
            If value IsNot Nothing Then
                ' InitializeRelatedCollection attaches the supplied collection as this entity's
                ' end of the relationship.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tbClientPayment)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbClientPayment", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnore(),
     Global.System.Xml.Serialization.SoapIgnore(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientItem_tbSaleService", "tbClientItem")>
    Public Property tbClient() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of tbClientItem)
        Get
            ' tbClient returns the tbClientItem end of the tbClientItem_tbSaleService
            ' relationship, using the same lookup as tbClientPayments.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbSaleService", "tbClientItem")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of tbClientItem))
            ' As with tbClientPayments, Nothing is ignored here.
            If value IsNot Nothing Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tbClientItem)("LightSwitchApplication.tbClientItem_tbSaleService", "tbClientItem", value)
            End If
        End Set
    End Property

#Region "ICreatedModifiedPropertiesImplementation Interface Support"
    ''' <summary>
    ''' Set and get methods are implemented to satisfy the implementation of the ICreatedModifiedPropertiesImplementation interface
    ''' </summary>
    Private Property ICreatedModifiedPropertiesImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
        Get
            ' Each member of this region forwards to the public property, so a caller setting
            ' audit values through this interface triggers the normal change notifications.
            Return Me.Modified
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTimeOffset))
            ' Writing Modified here runs the public setter, so the change is reported to Entity
            ' Framework and, when a host is attached, to the host.
            Me.Modified = value
        End Set
    End Property

    ''' <summary>
    ''' Set and get methods are implemented to satisfy the implementation of the ICreatedModifiedPropertiesImplementation interface
    ''' </summary>
    Private Property ICreatedModifiedPropertiesImplementation_ModifiedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
        Get
            Return Me.ModifiedBy
        End Get
        Set(ByVal value As String)
            Me.ModifiedBy = value
        End Set
    End Property

    ''' <summary>
    ''' Set and get methods are implemented to satisfy the implementation of the ICreatedModifiedPropertiesImplementation interface
    ''' </summary>
    Private Property ICreatedModifiedPropertiesImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
        Get
            Return Me.Created
        End Get
        Set(ByVal value As System.Nullable(Of System.DateTimeOffset))
            Me.Created = value
        End Set
    End Property

    ''' <summary>
    ''' Set and get methods are implemented to satisfy the implementation of the ICreatedModifiedPropertiesImplementation interface
    ''' </summary>
    Private Property ICreatedModifiedPropertiesImplementation_CreatedBy() As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
        Get
            Return Me.CreatedBy
        End Get
        Set(ByVal value As String)
            Me.CreatedBy = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Unlike in Schedule1, Id is writable through IImplementation here, and writes go through the
    ''' guarded public Id setter.
    ''' </summary>
    Private Property IImplementation_Id() As Integer Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Id
        Get
            Return Me.Id
        End Get
        Set(ByVal Value As Integer)
            Me.Id = Value
        End Set
    End Property
    ''' <summary>
    ''' Name, Type, Cost, PVP, ValidationPeriod, SessionsNumber, IsActive and Obs are read-write
    ''' through IImplementation and pass values straight to the public setters.
    ''' </summary>
    Private Property IImplementation_Name() As String Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Name
        Get
            Return Me.Name
        End Get
        Set(ByVal Value As String)
            Me.Name = Value
        End Set
    End Property
    Private Property IImplementation_Type() As String Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Type
        Get
            Return Me.Type
        End Get
        Set(ByVal Value As String)
            Me.Type = Value
        End Set
    End Property
    Private Property IImplementation_Cost() As System.Nullable(Of Decimal) Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Cost
        Get
            Return Me.Cost
        End Get
        Set(ByVal Value As System.Nullable(Of Decimal))
            Me.Cost = Value
        End Set
    End Property
    Private Property IImplementation_PVP() As Decimal Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.PVP
        Get
            Return Me.PVP
        End Get
        Set(ByVal Value As Decimal)
            Me.PVP = Value
        End Set
    End Property
    Private Property IImplementation_ValidationPeriod() As Short Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.ValidationPeriod
        Get
            Return Me.ValidationPeriod
        End Get
        Set(ByVal Value As Short)
            Me.ValidationPeriod = Value
        End Set
    End Property
    Private Property IImplementation_SessionsNumber() As Decimal Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.SessionsNumber
        Get
            Return Me.SessionsNumber
        End Get
        Set(ByVal Value As Decimal)
            Me.SessionsNumber = Value
        End Set
    End Property
    Private Property IImplementation_IsActive() As Boolean Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.IsActive
        Get
            Return Me.IsActive
        End Get
        Set(ByVal Value As Boolean)
            Me.IsActive = Value
        End Set
    End Property
    Private Property IImplementation_Obs() As String Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Obs
        Get
            Return Me.Obs
        End Get
        Set(ByVal Value As String)
            Me.Obs = Value
        End Set
    End Property
    ''' <summary>
    ''' The four audit members are read-only through IImplementation; they can be written only
    ''' through the public properties or ICreatedModifiedPropertiesImplementation.
    ''' </summary>
    Private ReadOnly Property IImplementation_CreatedBy() As String Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.CreatedBy
        Get
            Return Me.CreatedBy
        End Get
    End Property
    Private ReadOnly Property IImplementation_Created() As System.Nullable(Of System.DateTimeOffset) Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Created
        Get
            Return Me.Created
        End Get
    End Property
    Private ReadOnly Property IImplementation_ModifiedBy() As String Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.ModifiedBy
        Get
            Return Me.ModifiedBy
        End Get
    End Property
    Private ReadOnly Property IImplementation_Modified() As System.Nullable(Of System.DateTimeOffset) Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.Modified
        Get
            Return Me.Modified
        End Get
    End Property
    ''' <summary>
    ''' RowVersion is read-write through this interface, and a write reports a change to the tracked
    ''' property.
    ''' </summary>
    Private Property IImplementation_RowVersion() As Byte() Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.RowVersion
        Get
            Return Me.RowVersion
        End Get
        Set(ByVal Value As Byte())
            Me.RowVersion = Value
        End Set
    End Property

    ''' <summary>
    ''' Both navigation collections are exposed only as a non-generic IEnumerable, so interface
    ''' callers can enumerate them but cannot add to them without a cast.
    ''' </summary>
    Private ReadOnly Property IImplementation_tbClientPayments() As System.Collections.IEnumerable Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.tbClientPayments
        Get
            Return Me.tbClientPayments
        End Get
    End Property

    Private ReadOnly Property IImplementation_tbClient() As System.Collections.IEnumerable Implements Global.LightSwitchApplication.tbSaleService.DetailsClass.IImplementation.tbClient
        Get
            ' Delegates to tbClient, so each read performs the RelationshipManager lookup.
            Return Me.tbClient
        End Get
    End Property

    Private ReadOnly Property Host() As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
        Get
            ' Nothing until Initialize has run.
            Return Me.__host
        End Get
    End Property

    Private Sub Initialize(ByVal host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
        ' The only assignment of __host; each call replaces the previous host.
        Me.__host = host
    End Sub

    Protected Overrides Sub OnPropertyChanged(ByVal propertyName As String)
        ' Base notification first, host second. Changes made before Initialize, for example in
        ' CreatetbSaleService, stop after the base call because __host is Nothing.
        MyBase.OnPropertyChanged(propertyName)
        If Me.__host IsNot Nothing Then
            Me.__host.RaisePropertyChanged(propertyName)
        End If
    End Sub

End Class
End Namespace
