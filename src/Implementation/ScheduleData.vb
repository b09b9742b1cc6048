' Entity Framework object context for the ScheduleData source, whose only entity set, Schedules,
' holds Schedule1 objects. Each constructor fixes the default container name to ScheduleData; they
' differ only in how the connection is supplied.
Namespace Implementation
    ''' <summary>
    ''' Object context of the ScheduleData data source.
    ''' </summary>
    Public Class ScheduleData
        Inherits Global.System.Data.Entity.Core.Objects.ObjectContext

        Private _Schedules As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Schedule1)

        Public Sub New()
            ' Resolves a named connection string, ScheduleData, from configuration.
            MyBase.New("name=ScheduleData", "ScheduleData")
        End Sub

        Public Sub New(ByVal connectionString As String)
            MyBase.New(connectionString, "ScheduleData")
        End Sub

        Public Sub New(ByVal connection As Global.System.Data.Entity.Core.EntityClient.EntityConnection)
            MyBase.New(connection, "ScheduleData")
        End Sub

        Public ReadOnly Property Schedules() As Global.System.Data.Entity.Core.Objects.ObjectSet(Of Schedule1)
            Get
                ' Created on first access and cached, so repeated reads return the same ObjectSet.
                If _Schedules Is Nothing Then
                    _Schedules = Me.CreateObjectSet(Of Schedule1)("Schedules")
                End If
                Return _Schedules
            End Get
        End Property

        Public Sub AddToSchedules(ByVal schedule As Schedule1)
            AddObject("Schedules", schedule)
        End Sub
    End Class
End Namespace
