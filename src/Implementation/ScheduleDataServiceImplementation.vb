' Bridges the Schedule1 entity to the ScheduleData store context, which is built from the
' ScheduleData.csdl, .ssdl and .msl resources in the executing assembly with the
' System.Data.SqlClient provider. The exported factory picks a data service and its implementation
' by exact type, and passes the same service instance to the implementation's constructor. The
' implementation turns each outgoing Schedule1 into a new store Schedule by copying fields. After
' the store answers, it copies the stored values, including RowVersion, back onto the Schedule1.
' The exported type mapping says which implementation class stands behind each of nine definition
' entity types.
Imports System.ComponentModel.Composition
Imports Microsoft.LightSwitch
Imports Microsoft.LightSwitch.Framework.Server
Imports Microsoft.LightSwitch.Internal
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.ServerGenerated.Implementation
Namespace Implementation

<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public Class ScheduleDataServiceImplementation
    Inherits Microsoft.LightSwitch.ServerGenerated.Implementation.AstoriaDataServiceImplementation(Of ScheduleData, Global.ScheduleData.ScheduleDataService.ApplicationData)

    Public Sub New(dataService As IDataService)
        MyBase.New(dataService)
    End Sub

    Protected Overrides Function CreateObject(type As System.Type) As Object
        ' Compares the requested type with the definition Schedule1 and answers with an instance
        ' of the implementation class.
        If GetType(LightSwitchApplication.Schedule1).Equals(type) Then
            Return New LightSwitchApplication.Implementation.Schedule1()
        Else
            Return MyBase.CreateObject(type)
        End If
    End Function

    Protected Overrides Function CreateObjectContext() As ScheduleData
        ' This is the assembly that holds this code, not the caller's assembly, and the three
        ' metadata resources are looked up in it.
        Dim assemblyName As String = System.Reflection.Assembly.GetExecutingAssembly().GetName().Name
        Return New ScheduleData(MyBase.GetEntityConnectionString("ScheduleData", ("res://" & (assemblyName & ("/ScheduleData.csdl|res://" & (assemblyName & ("/ScheduleData.ssdl|res://" & (assemblyName & "/ScheduleData.msl")))))), "System.Data.SqlClient", True))
    End Function

    Protected Overrides Function CreateEntityImplementation(Of T As Class)() As Microsoft.LightSwitch.Internal.IEntityImplementation
        ' T is compared with the definition type, but Schedule1 on the next line resolves to the
        ' implementation class in this namespace.
        If GetType(T).Equals(GetType(LightSwitchApplication.Schedule1)) Then
            Return New Schedule1()
        End If
        ' Any other entity type gets Nothing here rather than the base class result.
        Return Nothing
    End Function

    Protected Overrides ReadOnly Property WebConfigurationConnectionStringName As String
        Get
            ' This is the same name that CreateObjectContext passes to GetEntityConnectionString.
            Return "ScheduleData"
        End Get
    End Property
    Protected Overrides Function ConvertType(outerType As System.Type) As System.Type
        ' Inside this namespace Schedule1 is the implementation class, so only that type maps to
        ' the store Schedule. Every other type, the definition Schedule1 included, goes to the
        ' base class.
        If GetType(Schedule1).Equals(outerType) Then
            Return GetType(Global.ScheduleData.ScheduleDataService.Schedule)
        End If
        Return MyBase.ConvertType(outerType)
    End Function

    Protected Overrides Function ConvertEntity(outerEntity As Object) As Object
        ' TryCast gives Nothing instead of throwing for any other object, which leads to the final
        ' Return Nothing.
        Dim impl As Schedule1 = TryCast(outerEntity, Schedule1)
        If (Not (impl) Is Nothing) Then
            ' A fresh store entity is made on each call. The eleven fields copied here match those
            ' UpdateResult copies back, and UpdateResult also copies RowVersion.
            Dim innerEntity As New Global.ScheduleData.ScheduleDataService.Schedule()
            innerEntity.Id = impl.Id
            innerEntity.subject = impl.subject
            innerEntity.startTime = impl.startTime
            innerEntity.endTime = impl.endTime
            innerEntity.allDay = impl.allDay
            innerEntity.recurrence = impl.recurrence
            innerEntity.recurrenceRule = impl.recurrenceRule
            innerEntity.CreatedBy = impl.CreatedBy
            innerEntity.Created = impl.Created
            innerEntity.ModifiedBy = impl.ModifiedBy
            innerEntity.Modified = impl.Modified
            Return innerEntity
        End If
        Return Nothing
    End Function
    Protected Overrides Sub UpdateResult(outerEntity As Object, innerResult As Object)
        Dim impl As Schedule1 = TryCast(outerEntity, Schedule1)
        Dim inner As Global.ScheduleData.ScheduleDataService.Schedule = TryCast(innerResult, Global.ScheduleData.ScheduleDataService.Schedule)
        ' Both casts must succeed; if either argument is some other type, the pair goes to the
        ' base implementation.
        If ((Not (impl) Is Nothing) AndAlso (Not (inner) Is Nothing)) Then
            impl.Id = inner.Id
            impl.subject = inner.subject
            impl.startTime = inner.startTime
            impl.endTime = inner.endTime
            impl.allDay = inner.allDay
            impl.recurrence = inner.recurrence
            impl.recurrenceRule = inner.recurrenceRule
            impl.CreatedBy = inner.CreatedBy
            impl.Created = inner.Created
            impl.ModifiedBy = inner.ModifiedBy
            impl.Modified = inner.Modified
            ' After this step the Schedule1 holds the store's value for every copied field,
            ' including RowVersion.
            impl.RowVersion = inner.RowVersion
            Return
        End If
        MyBase.UpdateResult(outerEntity, innerResult)
    End Sub
End Class

''' <summary>
''' The Shared creation policy makes the composition container hand the same factory instance to
''' every importer of IDataServiceFactory.
''' </summary>
<Global.System.ComponentModel.Composition.PartCreationPolicyAttribute(Global.System.ComponentModel.Composition.CreationPolicy.Shared)>
<Global.System.ComponentModel.Composition.ExportAttribute(GetType(Microsoft.LightSwitch.Internal.IDataServiceFactory))>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public Class __DataServiceFactory
    Inherits Microsoft.LightSwitch.ServerGenerated.Implementation.DataServiceFactory

    Protected Overrides Function CreateDataService(dataServiceType As Global.System.Type) As Global.Microsoft.LightSwitch.IDataService
        ' Type.Equals is an exact match, so a subclass of either service type falls through to the
        ' base factory.
        If dataServiceType.Equals(GetType(Global.LightSwitchApplication.Implementation.ApplicationDataDataService)) Then
            Return New Global.LightSwitchApplication.Implementation.ApplicationDataDataService()
        ElseIf dataServiceType.Equals(GetType(Global.LightSwitchApplication.Implementation.ScheduleDataDataService)) Then
            Return New Global.LightSwitchApplication.Implementation.ScheduleDataDataService()
        End If
        Return MyBase.CreateDataService(dataServiceType)
    End Function

    Protected Overrides Function CreateDataServiceImplementation(Of TDataService As Class)(dataService As TDataService) As Global.Microsoft.LightSwitch.Internal.IDataServiceImplementation
        If GetType(TDataService).Equals(GetType(Global.LightSwitchApplication.Implementation.ApplicationDataDataService)) Then
            ' DirectCast throws InvalidCastException if the data service does not implement IDataService.
            Return New Global.LightSwitchApplication.Implementation.ApplicationDataServiceImplementation(DirectCast(dataService, Global.Microsoft.LightSwitch.IDataService))
        ElseIf GetType(TDataService).Equals(GetType(Global.LightSwitchApplication.Implementation.ScheduleDataDataService)) Then
            ' The service object passed to this method becomes the implementation's data service,
            ' which links the pair.
            Return New Global.LightSwitchApplication.Implementation.ScheduleDataServiceImplementation(DirectCast(dataService, Global.Microsoft.LightSwitch.IDataService))
        End If
        Return MyBase.CreateDataServiceImplementation(dataService)
    End Function

End Class

''' <summary>
''' Exported as a single shared ITypeMappingProvider instance.
''' </summary>
<Global.System.ComponentModel.Composition.PartCreationPolicyAttribute(Global.System.ComponentModel.Composition.CreationPolicy.Shared)>
<Global.System.ComponentModel.Composition.ExportAttribute(GetType(Microsoft.LightSwitch.Internal.ITypeMappingProvider))>
<Global.System.CodeDom.Compiler.GeneratedCode("Microsoft.LightSwitch.BuildTasks.CodeGen", "14.0.0.0")>
<Global.System.Diagnostics.DebuggerNonUserCode>
Public Class __TypeMapping
    Implements Microsoft.LightSwitch.Internal.ITypeMappingProvider

    ''' <summary>
    ''' Being Private, this method is reachable only through the ITypeMappingProvider interface.
    ''' Each check is an exact type match, and the nine definition types map to distinct
    ''' implementation classes, so the order of the checks does not change the result.
    ''' </summary>
    Private Function GetImplementationType(ByVal definitionType As System.Type) As System.Type Implements Microsoft.LightSwitch.Internal.ITypeMappingProvider.GetImplementationType
        If GetType(LightSwitchApplication.Schedule).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.Schedule)
        End If
        If GetType(LightSwitchApplication.tbClientItem).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbClientItem)
        End If
        If GetType(LightSwitchApplication.tbClientMihaLevel).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbClientMihaLevel)
        End If
        If GetType(LightSwitchApplication.tbClientObjective).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbClientObjective)
        End If
        If GetType(LightSwitchApplication.tbClientPayment).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbClientPayment)
        End If
        If GetType(LightSwitchApplication.tbFitnessEvaluation).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbFitnessEvaluation)
        End If
        If GetType(LightSwitchApplication.tbMediaChannel).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbMediaChannel)
        End If
        If GetType(LightSwitchApplication.tbSaleService).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.tbSaleService)
        End If
        If GetType(LightSwitchApplication.Schedule1).Equals(definitionType) Then
            Return GetType(Global.LightSwitchApplication.Implementation.Schedule1)
        End If
        ' Types outside these nine get Nothing, and no base mapping is consulted.
        Return Nothing
    End Function

End Class

End Namespace
