<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute("c1e581a9-d87b-4255-a224-b62dcde2c233")>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientItem_tbMediaChannel", "tbMediaChannel", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.LightSwitchApplication.Implementation.tbMediaChannel), "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientItem_tbClientObjective", "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), "tbClientObjective", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientObjective), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientItem_tbFitnessEvaluation", "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), "tbFitnessEvaluation", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbFitnessEvaluation), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientItem_tbClientMihaLevel", "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), "tbClientMihaLevel", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientMihaLevel), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientPayment_tbClientItem", "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), "tbClientPayment", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientPayment), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientItem_tbSaleService", "tbSaleService", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(Global.LightSwitchApplication.Implementation.tbSaleService), "tbClientItem", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientItem), True)>
<Assembly: Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipAttribute("LightSwitchApplication", "tbClientPayment_tbSaleService", "tbSaleService", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(Global.LightSwitchApplication.Implementation.tbSaleService), "tbClientPayment", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(Global.LightSwitchApplication.Implementation.tbClientPayment), True)>

Namespace Implementation
    ''' <summary>
    ''' Object context of the ApplicationData data source.
    ''' </summary>
    Public Class ApplicationData
        Inherits Global.System.Data.Entity.Core.Objects.ObjectContext

        ''' <summary>
        ''' Backing caches for the set properties below: each stays Nothing until its property is
        ''' first read, then keeps the ObjectSet made there, so later reads on the same context
        ''' return that same instance.
        ''' </summary>
        Private _Schedules As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Schedule)
        Private _tbClient As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientItem)
        Private _tbClientMihaLevels As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientMihaLevel)
        Private _tbClientObjectives As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientObjective)
        Private _tbClientPayments As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientPayment)
        Private _tbFitnessEvaluations As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbFitnessEvaluation)
        Private _tbMediaChannels As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbMediaChannel)
        Private _tbSaleServices As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbSaleService)

        ''' <summary>
        ''' Takes its connection from the configuration entry named _IntrinsicData; every
        ''' constructor passes ApplicationData as the default container name, against which the
        ''' entity set names used below are resolved.
        ''' </summary>
        Public Sub New()
            MyBase.New("name=_IntrinsicData", "ApplicationData")
        End Sub

        ''' <summary>
        ''' Uses the given connection string instead of the configured one, with the same container
        ''' name.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString, "ApplicationData")
        End Sub

        ''' <summary>
        ''' Runs on a caller-supplied EntityConnection rather than building one from a string.
        ''' </summary>
        Public Sub New(ByVal connection As Global.System.Data.Entity.Core.EntityClient.EntityConnection)
            MyBase.New(connection, "ApplicationData")
        End Sub

        Public ReadOnly Property Schedules() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Schedule)
            Get
                ' Created on first access only, and a later read skips this branch; the string
                ' passed to CreateObjectSet must equal the entity set name in the model, or Entity
                ' Framework cannot resolve the set.
                If _Schedules Is Nothing Then
                    _Schedules = Me.CreateObjectSet(Of Schedule)("Schedules")
                End If
                Return _Schedules
            End Get
        End Property

        ''' <summary>
        ''' The set is named tbClient while its element type is tbClientItem, so code that derives
        ''' one name from the other will not find it; AddTotbClient uses the same set name.
        ''' </summary>
        Public ReadOnly Property tbClient() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientItem)
            Get
                If _tbClient Is Nothing Then
                    _tbClient = Me.CreateObjectSet(Of tbClientItem)("tbClient")
                End If
                Return _tbClient
            End Get
        End Property

        Public ReadOnly Property tbClientMihaLevels() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientMihaLevel)
            Get
                If _tbClientMihaLevels Is Nothing Then
                    _tbClientMihaLevels = Me.CreateObjectSet(Of tbClientMihaLevel)("tbClientMihaLevels")
                End If
                Return _tbClientMihaLevels
            End Get
        End Property

        Public ReadOnly Property tbClientObjectives() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientObjective)
            Get
                If _tbClientObjectives Is Nothing Then
                    _tbClientObjectives = Me.CreateObjectSet(Of tbClientObjective)("tbClientObjectives")
                End If
                Return _tbClientObjectives
            End Get
        End Property

        ''' <summary>
        ''' Payments relate to both tbClientItem and tbSaleService, with multiplicity One on those
        ''' ends, per the assembly attributes above.
        ''' </summary>
        Public ReadOnly Property tbClientPayments() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbClientPayment)
            Get
                If _tbClientPayments Is Nothing Then
                    _tbClientPayments = Me.CreateObjectSet(Of tbClientPayment)("tbClientPayments")
                End If
                Return _tbClientPayments
            End Get
        End Property

        ''' <summary>
        ''' Fitness evaluations may exist without a client, since the tbClientItem end of their
        ''' relationship is ZeroOrOne.
        ''' </summary>
        Public ReadOnly Property tbFitnessEvaluations() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbFitnessEvaluation)
            Get
                If _tbFitnessEvaluations Is Nothing Then
                    _tbFitnessEvaluations = Me.CreateObjectSet(Of tbFitnessEvaluation)("tbFitnessEvaluations")
                End If
                Return _tbFitnessEvaluations
            End Get
        End Property

        Public ReadOnly Property tbMediaChannels() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbMediaChannel)
            Get
                If _tbMediaChannels Is Nothing Then
                    _tbMediaChannels = Me.CreateObjectSet(Of tbMediaChannel)("tbMediaChannels")
                End If
                Return _tbMediaChannels
            End Get
        End Property

        Public ReadOnly Property tbSaleServices() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of tbSaleService)
            Get
                If _tbSaleServices Is Nothing Then
                    _tbSaleServices = Me.CreateObjectSet(Of tbSaleService)("tbSaleServices")
                End If
                Return _tbSaleServices
            End Get
        End Property

        ''' <summary>
        ''' Each AddTo method calls AddObject with the set's name, so the entity is tracked as Added
        ''' and is inserted on the next SaveChanges; the string must match the set name used by the
        ''' matching property.
        ''' </summary>
        Public Sub AddToSchedules(ByVal schedule As Schedule)
            AddObject("Schedules", schedule)
        End Sub

        ''' <summary>
        ''' Uses the set name tbClient to match the tbClient property, rather than the plural form
        ''' the other methods use.
        ''' </summary>
        Public Sub AddTotbClient(ByVal tbClientItem As tbClientItem)
            AddObject("tbClient", tbClientItem)
        End Sub

        Public Sub AddTotbClientMihaLevels(ByVal tbClientMihaLevel As tbClientMihaLevel)
            AddObject("tbClientMihaLevels", tbClientMihaLevel)
        End Sub

        Public Sub AddTotbClientObjectives(ByVal tbClientObjective As tbClientObjective)
            AddObject("tbClientObjectives", tbClientObjective)
        End Sub

        Public Sub AddTotbClientPayments(ByVal tbClientPayment As tbClientPayment)
            AddObject("tbClientPayments", tbClientPayment)
        End Sub

        Public Sub AddTotbFitnessEvaluations(ByVal tbFitnessEvaluation As tbFitnessEvaluation)
            AddObject("tbFitnessEvaluations", tbFitnessEvaluation)
        End Sub

        Public Sub AddTotbMediaChannels(ByVal tbMediaChannel As tbMediaChannel)
            AddObject("tbMediaChannels", tbMediaChannel)
        End Sub

        ''' <summary>
        ''' A client item may refer to one sale service or none, while each payment must refer to
        ''' exactly one, per the relationship attributes above.
        ''' </summary>
        Public Sub AddTotbSaleServices(ByVal tbSaleService As tbSaleService)
            AddObject("tbSaleServices", tbSaleService)
        End Sub
    End Class
End Namespace
