' Gives the ApplicationData data service its entity construction and its Entity Framework context.
' The base DataServiceImplementation calls these overrides. CreateObject turns a requested
' implementation type into a new instance. CreateEntityImplementation turns a public entity type
' parameter into the matching implementation object. CreateObjectContext opens an ApplicationData
' context whose metadata is read from resources in this assembly. Both type maps cover the same
' eight entity classes, from Schedule to tbSaleService, so a type added to one map has to be added
' to the other or that path will not recognize it.
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework
Imports Microsoft.LightSwitch.Server
Imports Microsoft.LightSwitch.ServerGenerated.Implementation

Namespace Implementation
    ''' <summary>
    ''' Provides the server data access for entities in the ApplicationData data source.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")> _
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Class ApplicationDataServiceImplementation
        Inherits DataServiceImplementation(Of ApplicationData)

        ''' <summary>
        ''' Initializes a new instance of the <see cref="ApplicationDataServiceImplementation"/> class.
        ''' </summary>
        ''' <param name="dataService">The data service definition.</param>
        Public Sub New(ByVal dataService As IDataService)
            ' Only forwards the data service definition to the base; this class adds no fields of
            ' its own.
            MyBase.New(dataService)
        End Sub

        ''' <summary>
        ''' Creates an instance of an entity for this data service.
        ''' </summary>
        Protected Overrides Function CreateObject(ByVal type As System.Type) As Object
            ' Each test is an exact Type.Equals on an Implementation class, so a subclass does not
            ' match and falls through. For example, a request for Implementation.tbClientPayment
            ' fails the first four tests and gets a new tbClientPayment from the fifth.
            If GetType(Global.LightSwitchApplication.Implementation.Schedule).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.Schedule()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbClientItem).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientItem()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbClientMihaLevel).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientMihaLevel()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbClientObjective).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientObjective()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbClientPayment).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientPayment()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbFitnessEvaluation).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbFitnessEvaluation()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbMediaChannel).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbMediaChannel()
            End If 
            If GetType(Global.LightSwitchApplication.Implementation.tbSaleService).Equals(type) Then
                Return New Global.LightSwitchApplication.Implementation.tbSaleService()
            End If 
            ' Any type outside the eight listed is left to the base implementation rather than
            ' answered with Nothing.
            Return MyBase.CreateObject(type)
        End Function

        ''' <summary>
        ''' Instantiates the ObjectContext for this data source.
        ''' </summary>
        Protected Overrides Function CreateObjectContext() As ApplicationData
            Dim assemblyName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
            ' Create an ObjectContext for this Data Service
            Return New ApplicationData(MyBase.GetEntityConnectionString(
            "_IntrinsicData",
            "res://" & assemblyName & "/ApplicationData.csdl|res://" & assemblyName &
            "/ApplicationData.ssdl|res://" & assemblyName & "/ApplicationData.msl",
            "System.Data.SqlClient", True))

        End Function

        ''' <summary>
        ''' Creates a new entity implementation for the specified type.
        ''' </summary>
        ''' <typeparam name="T">The entity type.</typeparam>
        ''' <returns>A new instance of the entity implementation, or <c>Nothing</c> if the entity type is invalid.</returns>
        Protected Overrides Function CreateEntityImplementation(Of T As Class)() As Microsoft.LightSwitch.Internal.IEntityImplementation
            ' Here the comparison is against the public LightSwitchApplication entity type, while
            ' the returned object comes from the Implementation namespace, so T =
            ' LightSwitchApplication.Schedule yields a new Implementation.Schedule.
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.Schedule)) Then
                Return New Global.LightSwitchApplication.Implementation.Schedule()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbClientItem)) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientItem()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbClientMihaLevel)) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientMihaLevel()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbClientObjective)) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientObjective()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbClientPayment)) Then
                Return New Global.LightSwitchApplication.Implementation.tbClientPayment()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbFitnessEvaluation)) Then
                Return New Global.LightSwitchApplication.Implementation.tbFitnessEvaluation()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbMediaChannel)) Then
                Return New Global.LightSwitchApplication.Implementation.tbMediaChannel()
            End If
            If GetType(T).Equals(GetType(Global.LightSwitchApplication.tbSaleService)) Then
                Return New Global.LightSwitchApplication.Implementation.tbSaleService()
            End If

            ' Unlike in CreateObject, an unrecognised T is not passed to the base; the caller
            ' receives Nothing.
            Return Nothing
        End Function
    End Class
End Namespace
