' Entity Framework entity for one client payment row, generated for LightSwitch, whose setters
' feed both the Entity Framework change tracker and an optional LightSwitch host. Each scalar
' property keeps its value in a private field and wraps assignment in
' ReportPropertyChanging/ReportPropertyChanged, so the tracker sees the old and new values. The
' two related records, tbClientItem and tbSaleService, are read and written through the
' RelationshipManager by relationship and role name. The private interface members forward to the
' same public properties, so the LightSwitch details layer reads and writes the same fields and
' still triggers notifications. The host is Nothing until Initialize is called; until then changes
' reach only Entity Framework, and after it every change is also relayed to the host.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace Implementation
	
	''' <summary>
	''' EdmEntityType binds the class to the model entity tbClientPayment in the
	''' LightSwitchApplication namespace, and DataContract with IsReference set to True keeps object
	''' identity during serialization, so a payment reached twice through navigation properties is
	''' written once.
	''' </summary>
	<Serializable(), _
	 EdmEntityTypeAttribute(NamespaceName:="LightSwitchApplication", Name:="tbClientPayment"), _
	 DataContract(IsReference:=True), _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0"), _
	 System.Diagnostics.DebuggerNonUserCodeAttribute()> _
	Public Class tbClientPayment
		Inherits EntityObject
        Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation
        Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation

		#Region "Factory Method"

		''' <summary>
		''' Create a new tbClientPayment object.
		''' </summary>
		''' <param name="id">Initial value of the Id property.</param>
		''' <param name="tbClientPayment_tbClientItem">Initial value of the tbClientPayment_tbClientItem property.</param>
		''' <param name="paymentDate">Initial value of the PaymentDate property.</param>
		''' <param name="tbClientPayment_tbSaleService">Initial value of the tbClientPayment_tbSaleService property.</param>
		''' <param name="paymentValue">Initial value of the PaymentValue property.</param>
		''' <param name="startBillingDate">Initial value of the StartBillingDate property.</param>
		''' <param name="expireDate">Initial value of the ExpireDate property.</param>
		''' <param name="paymentType">Initial value of the PaymentType property.</param>
		''' <param name="rowVersion">Initial value of the RowVersion property.</param>
		Public Shared Function CreatetbClientPayment(id As Integer, tbClientPayment_tbClientItem As Integer, paymentDate As Date, tbClientPayment_tbSaleService As Integer, paymentValue As Decimal, startBillingDate As Date, expireDate As Date, paymentType As String, rowVersion As Byte()) As tbClientPayment
			' Only the properties the model marks non-nullable are set; InvoiceNumber, Obs and the
			' four audit fields stay Nothing until assigned later.
			Dim tbClientPayment As New tbClientPayment()
            ' Each assignment runs through the public setter, but a new object has no host yet, so
            ' these calls notify only Entity Framework. Because the Id field starts at 0, passing
            ' id = 0 raises no notification at all.
            tbClientPayment.Id = id
			tbClientPayment.tbClientPayment_tbClientItem = tbClientPayment_tbClientItem
			tbClientPayment.PaymentDate = paymentDate
			tbClientPayment.tbClientPayment_tbSaleService = tbClientPayment_tbSaleService
			tbClientPayment.PaymentValue = paymentValue
			tbClientPayment.StartBillingDate = startBillingDate
			tbClientPayment.ExpireDate = expireDate
			tbClientPayment.PaymentType = paymentType
			tbClientPayment.RowVersion = rowVersion
			Return tbClientPayment
		End Function

		#End Region

		#Region "Primitive Properties"

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property Id As Integer
			Get
				Return _Id
			End Get
			Set 
				' Only the key property compares before reporting, so assigning the same Id again
				' produces no changing/changed pair. Every other setter reports even when the
				' value is unchanged.
				If (_Id <> Value) Then
					' Changing must be reported before the field is written so the tracker can
					' record the original value, and Changed after it. Reversing or skipping
					' either step leaves the tracker with the wrong original or unaware of the
					' edit.
					ReportPropertyChanging("Id")
					_Id = value
					ReportPropertyChanged("Id")
				End If
			End Set
		End Property
        Private _Id As Integer

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property tbClientPayment_tbClientItem As Integer
			Get
				Return _tbClientPayment_tbClientItem
			End Get
			Set 
				' No equality check here, so reassigning the current key still reports a change
				' and still runs the host notification below.
				ReportPropertyChanging("tbClientPayment_tbClientItem")
				_tbClientPayment_tbClientItem = value
				ReportPropertyChanged("tbClientPayment_tbClientItem")
                ' Runs after the foreign key is reported changed, so listeners watching the
                ' tbClientItem navigation property can refresh when only the raw key was edited.
                OntbClientPayment_tbClientItemChanged()
			End Set
		End Property
        Private _tbClientPayment_tbClientItem As Integer

        ''' <summary>
        ''' Relays a change of the foreign key under the navigation property's name. It does nothing
        ''' while no host is attached.
        ''' </summary>
        Private Sub OntbClientPayment_tbClientItemChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("tbClientItem")
            End If
        End Sub

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property PaymentDate As Date
			Get
				Return _PaymentDate
			End Get
			Set 
				ReportPropertyChanging("PaymentDate")
				_PaymentDate = value
				ReportPropertyChanged("PaymentDate")
			End Set
		End Property
        Private _PaymentDate As Date

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property tbClientPayment_tbSaleService As Integer
			Get
				Return _tbClientPayment_tbSaleService
			End Get
			Set 
				ReportPropertyChanging("tbClientPayment_tbSaleService")
				_tbClientPayment_tbSaleService = value
				ReportPropertyChanged("tbClientPayment_tbSaleService")
                ' Same pattern as the client item key, announcing the change under the name
                ' tbSaleService.
                OntbClientPayment_tbSaleServiceChanged()
			End Set
		End Property
        Private _tbClientPayment_tbSaleService As Integer

        ''' <summary>
        ''' Only raises the notification when Initialize has already supplied a host.
        ''' </summary>
        Private Sub OntbClientPayment_tbSaleServiceChanged()
            If __host IsNot Nothing Then
                __host.RaisePropertyChanged("tbSaleService")
            End If
        End Sub

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property PaymentValue As Decimal
			Get
				Return _PaymentValue
			End Get
			Set 
				' PaymentValue is a Decimal, so amounts are stored without binary floating-point
				' rounding.
				ReportPropertyChanging("PaymentValue")
				_PaymentValue = value
				ReportPropertyChanged("PaymentValue")
			End Set
		End Property
        Private _PaymentValue As Decimal

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property StartBillingDate As Date
			Get
				Return _StartBillingDate
			End Get
			Set 
				ReportPropertyChanging("StartBillingDate")
				_StartBillingDate = value
				ReportPropertyChanged("StartBillingDate")
			End Set
		End Property
        Private _StartBillingDate As Date

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property ExpireDate As Date
			Get
				Return _ExpireDate
			End Get
			Set 
				ReportPropertyChanging("ExpireDate")
				_ExpireDate = value
				ReportPropertyChanged("ExpireDate")
			End Set
		End Property
        Private _ExpireDate As Date

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property InvoiceNumber As String
			Get
				' One of the nullable columns: the factory never sets it, so it stays Nothing
				' until assigned.
				Return _InvoiceNumber
			End Get
			Set 
				ReportPropertyChanging("InvoiceNumber")
				_InvoiceNumber = value
				ReportPropertyChanged("InvoiceNumber")
			End Set
		End Property
        Private _InvoiceNumber As String

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property PaymentType As String
			Get
				' Declared non-nullable in the model attribute and required by the factory, unlike
				' the nullable InvoiceNumber and Obs.
				Return _PaymentType
			End Get
			Set 
				ReportPropertyChanging("PaymentType")
				_PaymentType = value
				ReportPropertyChanged("PaymentType")
			End Set
		End Property
        Private _PaymentType As String

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property Obs As String
			Get
				Return _Obs
			End Get
			Set 
				ReportPropertyChanging("Obs")
				_Obs = value
				ReportPropertyChanged("Obs")
			End Set
		End Property
        Private _Obs As String

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property CreatedBy As String
			Get
				' CreatedBy, Created, ModifiedBy and Modified are the audit fields. The
				' ICreatedModifiedPropertiesImplementation members below write them through these
				' setters.
				Return _CreatedBy
			End Get
			Set 
				ReportPropertyChanging("CreatedBy")
				_CreatedBy = value
				ReportPropertyChanged("CreatedBy")
			End Set
		End Property
        Private _CreatedBy As String

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property Created As System.DateTimeOffset?
			Get
				Return _Created
			End Get
			Set 
				ReportPropertyChanging("Created")
				_Created = value
				ReportPropertyChanged("Created")
			End Set
		End Property
        Private _Created As System.DateTimeOffset?

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property ModifiedBy As String
			Get
				Return _ModifiedBy
			End Get
			Set 
				ReportPropertyChanging("ModifiedBy")
				_ModifiedBy = value
				ReportPropertyChanged("ModifiedBy")
			End Set
		End Property
        Private _ModifiedBy As String

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
		 DataMemberAttribute()> _
		Public Property Modified As System.DateTimeOffset?
			Get
				Return _Modified
			End Get
			Set 
				ReportPropertyChanging("Modified")
				_Modified = value
				ReportPropertyChanged("Modified")
			End Set
		End Property
        Private _Modified As System.DateTimeOffset?

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false), _
		 DataMemberAttribute()> _
		Public Property RowVersion As Byte()
			Get
				' GetValidValue is used instead of returning the field directly; for byte arrays
				' it hands back a copy, so a caller that edits the returned array does not alter
				' the stored row version.
				Return StructuralObject.GetValidValue(_RowVersion)
			End Get
			Set 
				ReportPropertyChanging("RowVersion")
				' The setter stores the array reference it is given; only the getter goes through
				' GetValidValue.
				_RowVersion = value
				ReportPropertyChanged("RowVersion")
			End Set
		End Property
        Private _RowVersion As Byte()

		#End Region

		#Region "Navigation Properties"

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientPayment_tbClientItem", "tbClientItem")> _
		Public Property tbClientItem As tbClientItem
			Get
				' The relationship is looked up by its full name
				' "LightSwitchApplication.tbClientPayment_tbClientItem" and the target role
				' "tbClientItem". The result is whatever entity that reference currently holds,
				' which may be Nothing if it has not been set or loaded.
				Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientItem").Value
			End Get
			Set 
				' Assigning Value lets Entity Framework maintain the relationship. This path does
				' not call the host directly; the LightSwitch-facing setter further down adds that
				' notification.
				CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientItem").Value = Value
			End Set
		End Property

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<BrowsableAttribute(false), DataMemberAttribute()> _
		Public Property tbClientItemReference As EntityReference(Of tbClientItem)
			Get
				' Returns the EntityReference object itself rather than the related entity, giving
				' callers access to its loading and key members.
				Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientItem")
			End Get
			Set 
				' A Nothing value is ignored. A non-null reference is attached with
				' InitializeRelatedReference, which lets serializers restore the relationship
				' through this DataMember.
				If (Not Value Is Nothing) Then
					CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of tbClientItem)("LightSwitchApplication.tbClientPayment_tbClientItem", "tbClientItem", Value)
				End If
			End Set
		End Property

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("LightSwitchApplication", "tbClientPayment_tbSaleService", "tbSaleService")> _
		Public Property tbSaleService As tbSaleService
			Get
				' Same lookup as tbClientItem, using the relationship
				' "LightSwitchApplication.tbClientPayment_tbSaleService" and role "tbSaleService".
				Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbSaleService)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbSaleService").Value
			End Get
			Set 
				CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbSaleService)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbSaleService").Value = Value
			End Set
		End Property

		''' <summary>
		''' No Metadata Documentation available.
		''' </summary>
		<BrowsableAttribute(false), DataMemberAttribute()> _
		Public Property tbSaleServiceReference As EntityReference(Of tbSaleService)
			Get
				' Exposes the sale service EntityReference itself, under the same relationship and
				' role names as the navigation property above.
				Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of tbSaleService)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbSaleService")
			End Get
			Set 
				' As with tbClientItemReference, Nothing is skipped and a real reference is
				' initialized into the RelationshipManager.
				If (Not Value Is Nothing) Then
					CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of tbSaleService)("LightSwitchApplication.tbClientPayment_tbSaleService", "tbSaleService", Value)
				End If
			End Set
		End Property

        #End Region

#Region "Host Interface"
        ''' <summary>
        ''' These members are Private and reachable only through their interfaces. Each one forwards
        ''' to the public property, so writes made by LightSwitch still go through change reporting
        ''' and the host notification in OnPropertyChanged.
        ''' </summary>
        Private Property CreatedModifiedProperties_Modified As System.DateTimeOffset? Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Modified
            Get
                Return Modified
            End Get
            Set(value As System.DateTimeOffset?)
                Modified = value
            End Set
        End Property

        Private Property CreatedModifiedProperties_ModifiedBy As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.ModifiedBy
            Get
                Return ModifiedBy
            End Get
            Set(value As String)
                ModifiedBy = value
            End Set
        End Property

        ''' <summary>
        ''' Lets LightSwitch fill Created when a row is created; the value lands in the same field
        ''' the public Created property exposes.
        ''' </summary>
        Private Property CreatedModifiedProperties_Created As System.DateTimeOffset? Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.Created
            Get
                Return Created
            End Get
            Set(value As System.DateTimeOffset?)
                Created = value
            End Set
        End Property

        Private Property CreatedModifiedProperties_CreatedBy As String Implements Microsoft.LightSwitch.Internal.ICreatedModifiedPropertiesImplementation.CreatedBy
            Get
                Return CreatedBy
            End Get
            Set(value As String)
                CreatedBy = value
            End Set
        End Property

        ''' <summary>
        ''' The details interface reads and writes Id through the public property, so the equality
        ''' guard on the key also applies here.
        ''' </summary>
        Private Property DetailsClass_Id As Integer Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.Id
            Get
                Return Id
            End Get
            Set(value As Integer)
                Id = value
            End Set
        End Property

        Private Property DetailsClass_PaymentDate As Date Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.PaymentDate
            Get
                Return PaymentDate
            End Get
            Set(value As Date)
                PaymentDate = value
            End Set
        End Property

        Private Property DetailsClass_PaymentValue As Decimal Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.PaymentValue
            Get
                Return PaymentValue
            End Get
            Set(value As Decimal)
                PaymentValue = value
            End Set
        End Property

        Private Property DetailsClass_StartBillingDate As Date Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.StartBillingDate
            Get
                Return StartBillingDate
            End Get
            Set(value As Date)
                StartBillingDate = value
            End Set
        End Property

        Private Property DetailsClass_ExpireDate As Date Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.ExpireDate
            Get
                Return ExpireDate
            End Get
            Set(value As Date)
                ExpireDate = value
            End Set
        End Property

        Private Property DetailsClass_InvoiceNumber As String Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.InvoiceNumber
            Get
                Return InvoiceNumber
            End Get
            Set(value As String)
                InvoiceNumber = value
            End Set
        End Property

        Private Property DetailsClass_PaymentType As String Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.PaymentType
            Get
                Return PaymentType
            End Get
            Set(value As String)
                PaymentType = value
            End Set
        End Property

        Private Property DetailsClass_Obs As String Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.Obs
            Get
                Return Obs
            End Get
            Set(value As String)
                Obs = value
            End Set
        End Property

        ''' <summary>
        ''' The audit fields are read-only through the details interface; the only writable path
        ''' shown for them is the ICreatedModifiedPropertiesImplementation members above.
        ''' </summary>
        Private ReadOnly Property DetailsClass_CreatedBy As String Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.CreatedBy
            Get
                Return CreatedBy
            End Get
        End Property

        Private ReadOnly Property DetailsClass_Created As System.DateTimeOffset? Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.Created
            Get
                Return Created
            End Get
        End Property

        Private ReadOnly Property DetailsClass_ModifiedBy As String Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.ModifiedBy
            Get
                Return ModifiedBy
            End Get
        End Property

        Private ReadOnly Property DetailsClass_Modified As System.DateTimeOffset? Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.Modified
            Get
                Return Modified
            End Get
        End Property

        ''' <summary>
        ''' Reads go through the public RowVersion getter, so the details layer receives the array
        ''' from GetValidValue rather than the field.
        ''' </summary>
        Private Property DetailsClass_RowVersion As Byte() Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.RowVersion
            Get
                Return RowVersion
            End Get
            Set(value As Byte())
                RowVersion = value
            End Set
        End Property
        ''' <summary>
        ''' Returns the related tbClientItem typed as IEntityImplementation, which the details layer
        ''' uses for entity values.
        ''' </summary>
        Private Property DetailsClass_tbClientItem As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.tbClientItem
            Get
                Return tbClientItem
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' DirectCast fails with InvalidCastException if the value is a different
                ' implementation type. Nothing passes through and clears the relationship.
                tbClientItem = DirectCast(value, tbClientItem)
                ' Assigning the navigation property does not go through ReportPropertyChanged for
                ' "tbClientItem", so the host is told explicitly here.
                If __host IsNot Nothing Then
                    __host.RaisePropertyChanged("tbClientItem")
                End If
            End Set
        End Property
        Private Property DetailsClass_tbSaleService As Microsoft.LightSwitch.Internal.IEntityImplementation Implements LightSwitchApplication.tbClientPayment.DetailsClass.IImplementation.tbSaleService
            Get
                Return tbSaleService
            End Get
            Set(value As Microsoft.LightSwitch.Internal.IEntityImplementation)
                ' Same cast rule as for tbClientItem: only a tbSaleService instance or Nothing is
                ' accepted.
                tbSaleService = DirectCast(value, tbSaleService)
                ' Explicit notification for the same reason as tbClientItem: the relationship
                ' assignment alone does not reach OnPropertyChanged under this name.
                If __host IsNot Nothing Then
                    __host.RaisePropertyChanged("tbSaleService")
                End If
            End Set
        End Property


        ''' <summary>
        ''' Returns the host stored by Initialize, or Nothing if Initialize has not run.
        ''' </summary>
        Private ReadOnly Property IEntityImplementation_Host As Microsoft.LightSwitch.Internal.IEntityImplementationHost Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Host
            Get
                Return __host
            End Get
        End Property

        ''' <summary>
        ''' Stores the host without any check. A second call replaces the earlier host, and passing
        ''' Nothing turns host notifications off again.
        ''' </summary>
        Private Sub IEntityImplementation_Initialize(host As Microsoft.LightSwitch.Internal.IEntityImplementationHost) Implements Microsoft.LightSwitch.Internal.IEntityImplementation.Initialize
            __host = host
        End Sub

        ''' <summary>
        ''' State shared by the foreign key handlers, the navigation setters and OnPropertyChanged.
        ''' Each of them checks it for Nothing before use.
        ''' </summary>
        Private __host As Microsoft.LightSwitch.Internal.IEntityImplementationHost

#End Region

        ''' <summary>
        ''' ReportPropertyChanged leads here, so every scalar setter reaches the host by this one
        ''' path once a host exists.
        ''' </summary>
        Protected Overrides Sub OnPropertyChanged(propertyName As String)
            MyBase.OnPropertyChanged(propertyName)
            ' Forwards the scalar property's name. A foreign key edit therefore notifies the host
            ' twice: once here with the key name, and once from its handler with the navigation
            ' property name.
            If (__host IsNot Nothing) Then __host.RaisePropertyChanged(propertyName)
        End Sub

    End Class
	
End Namespace
