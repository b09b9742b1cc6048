' The start: does the host's part and no more. Composes the application's MEF exports, hands them to the
' runtime, creates the Application through its IServerApplicationFactory, opens a ServerApplicationContext,
' and prints each data service of the DataWorkspace with its entity sets and their row counts.
Imports System.ComponentModel.Composition.Hosting
Imports Microsoft.LightSwitch.Model
Imports Microsoft.LightSwitch.Server

Module Program
    Sub Main()
        Using container As New CompositionContainer(New AssemblyCatalog(GetType(LightSwitchApplication.Application).Assembly))
            Dim factory = container.GetExportedValue(Of IServerApplicationFactory)()
            factory.CreateApplication(New ServiceApplicationDefinition(container), Nothing)
            Using context = DirectCast(factory.CreateContext(), LightSwitchApplication.ServerApplicationContext)
                For Each service In context.DataWorkspace.GetType().GetProperties()
                    Console.WriteLine(service.Name)
                    Dim dataService = service.GetValue(context.DataWorkspace)
                    For Each entitySet In service.PropertyType.GetProperties().Where(Function(p) p.PropertyType.Name.StartsWith("EntitySet"))
                        Dim rows = DirectCast(entitySet.GetValue(dataService), IEnumerable).Cast(Of Object)().Count()
                        Console.WriteLine("  " & entitySet.Name & ": " & rows)
                    Next
                Next
            End Using
        End Using
    End Sub
End Module
