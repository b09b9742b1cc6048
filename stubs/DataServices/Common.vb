' Stands in for System.Data.Services.Common of the WCF Data Services 5 client: the two types Reference.vb uses.
Namespace System.Data.Services.Common

    Public Enum DataServiceProtocolVersion
        V1
        V2
        V3
    End Enum

    ''' <summary>Marks the key of a client type. The context takes keys from the service model, not from here.</summary>
    <AttributeUsage(AttributeTargets.Class)>
    Public NotInheritable Class DataServiceKeyAttribute
        Inherits Attribute

        Public Sub New(keyName As String)
        End Sub
    End Class

End Namespace
