' Stands in for Microsoft.Data.Edm 5: IEdmModel and Csdl.EdmxReader.Parse, reading the entity types and
' entity sets of an EDMX document.
Imports System.Xml

Namespace Microsoft.Data.Edm

    ''' <summary>The service model, reduced to the look-ups DataServiceContext makes.</summary>
    Public Interface IEdmModel
        ''' <summary>Namespace-qualified entity type of the set, or Nothing when there is no such set.</summary>
        Function FindEntitySetType(entitySetName As String) As String
        ''' <summary>Key property names of the entity type, in key order.</summary>
        Function FindKeyNames(entityTypeName As String) As IList(Of String)
        ''' <summary>Edm type name (such as "Edm.Int32") of the property, or Nothing when the type has no such property.</summary>
        Function FindPropertyType(entityTypeName As String, propertyName As String) As String
    End Interface

    Friend NotInheritable Class EdmEntityType
        Friend ReadOnly KeyNames As New List(Of String)
        Friend ReadOnly Properties As New Dictionary(Of String, String)
    End Class

    Friend NotInheritable Class EdmModel
        Implements IEdmModel

        Friend ReadOnly EntityTypes As New Dictionary(Of String, EdmEntityType)
        Friend ReadOnly EntitySets As New Dictionary(Of String, String)

        Public Function FindEntitySetType(entitySetName As String) As String Implements IEdmModel.FindEntitySetType
            Dim typeName As String = Nothing
            EntitySets.TryGetValue(entitySetName, typeName)
            Return typeName
        End Function

        Public Function FindKeyNames(entityTypeName As String) As IList(Of String) Implements IEdmModel.FindKeyNames
            Return EntityTypes(entityTypeName).KeyNames.AsReadOnly()
        End Function

        Public Function FindPropertyType(entityTypeName As String, propertyName As String) As String Implements IEdmModel.FindPropertyType
            Dim found As String = Nothing
            If EntityTypes(entityTypeName).Properties.TryGetValue(propertyName, found) Then Return found
            Return Nothing
        End Function
    End Class

End Namespace

Namespace Microsoft.Data.Edm.Csdl

    Public NotInheritable Class EdmxReader

        Private Sub New()
        End Sub

        ''' <summary>Reads every Schema of the document: entity types with keys and properties, and entity sets.</summary>
        Public Shared Function Parse(reader As XmlReader) As IEdmModel
            Dim root As XElement = XElement.Load(reader)
            If root.Name.LocalName <> "Edmx" Then Throw New XmlException("The document is not EDMX: its root is " & root.Name.LocalName & ".")
            Dim model As New EdmModel()
            For Each schemaElement In root.Descendants().Where(Function(e) e.Name.LocalName = "Schema")
                Dim edm As XNamespace = schemaElement.Name.Namespace
                Dim ns As String = CStr(schemaElement.Attribute("Namespace"))
                Dim aliasName As String = CStr(schemaElement.Attribute("Alias"))
                For Each typeElement In schemaElement.Elements(edm + "EntityType")
                    Dim entityType As New EdmEntityType()
                    For Each keyRef In typeElement.Elements(edm + "Key").Elements(edm + "PropertyRef")
                        entityType.KeyNames.Add(CStr(keyRef.Attribute("Name")))
                    Next
                    For Each prop In typeElement.Elements(edm + "Property")
                        entityType.Properties(CStr(prop.Attribute("Name"))) = CStr(prop.Attribute("Type"))
                    Next
                    model.EntityTypes(ns & "." & CStr(typeElement.Attribute("Name"))) = entityType
                Next
                For Each setElement In schemaElement.Elements(edm + "EntityContainer").Elements(edm + "EntitySet")
                    Dim typeName As String = CStr(setElement.Attribute("EntityType"))
                    If aliasName IsNot Nothing AndAlso typeName.StartsWith(aliasName & ".", StringComparison.Ordinal) Then
                        typeName = ns & typeName.Substring(aliasName.Length)
                    End If
                    model.EntitySets(CStr(setElement.Attribute("Name"))) = typeName
                Next
            Next
            For Each entitySet In model.EntitySets
                If Not model.EntityTypes.ContainsKey(entitySet.Value) Then
                    Throw New XmlException("Entity set " & entitySet.Key & " names unknown entity type " & entitySet.Value & ".")
                End If
            Next
            Return model
        End Function

    End Class

End Namespace
