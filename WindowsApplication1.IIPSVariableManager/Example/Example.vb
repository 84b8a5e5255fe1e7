Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Writes a TIPSVariable holding a TIPSVarValue in SOAP encoding (urn:UIPSTypes), prints the XML
''' and reads it back.
''' </summary>
Module Example

    Sub Main()
        Dim variable As New TIPSVariable With {.VariableID = 12, .VariableProfile = "~Switch", .VariableValue = New TIPSVarValue With {.ValueType = TIPSVarType.vtString, .ValueString = "TV"}}
        Dim serializer As New XmlSerializer(New SoapReflectionImporter().ImportTypeMapping(GetType(TIPSVariable)))

        ' SOAP encoding writes the value as a second element that the variable refers to, so both
        ' go inside one wrapper element.
        Dim text As New StringWriter()
        Using writer As XmlWriter = XmlWriter.Create(text, New XmlWriterSettings With {.Indent = True})
            writer.WriteStartElement("Example")
            serializer.Serialize(writer, variable)
            writer.WriteEndElement()
        End Using
        Console.WriteLine(text.ToString())

        Using reader As XmlReader = XmlReader.Create(New StringReader(text.ToString()))
            reader.ReadStartElement("Example")
            Dim back As TIPSVariable = CType(serializer.Deserialize(reader), TIPSVariable)
            Console.WriteLine("Read back: VariableID {0}, VariableProfile {1}, {2} {3}", back.VariableID, back.VariableProfile, back.VariableValue.ValueType, back.VariableValue.ValueString)
        End Using
    End Sub

End Module
