Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports Xunit

Public Class SoapTypesTests

    <Fact>
    Public Sub VariableAndValueRoundTripInSoapEncodingUnderUIPSTypes()
        ' Importing the type mapping through SoapReflectionImporter makes the serializer use SOAP
        ' encoding: the nested TIPSVarValue is written as a separate element that the variable
        ' points to, not inline.
        Dim serializer As New XmlSerializer(New SoapReflectionImporter().ImportTypeMapping(GetType(TIPSVariable)))
        ' 65535 is the largest UInt16, so the test covers the top of the id range. ValueString is
        ' set next to a float ValueType to show that both fields survive the round trip.
        Dim variable As New TIPSVariable With {.VariableID = 65535, .VariableIsLocked = True, .VariableValue = New TIPSVarValue With {.ValueType = TIPSVarType.vtFloat, .ValueFloat = 21.5, .ValueString = "warm"}}

        Dim text As New StringWriter()
        Using writer As XmlWriter = XmlWriter.Create(text)
            ' The serializer emits two sibling elements, and a well-formed document needs one
            ' root, so the wrapper holds them.
            writer.WriteStartElement("Wrapper")
            serializer.Serialize(writer, variable)
            writer.WriteEndElement()
        End Using

        Dim document As New XmlDocument()
        document.LoadXml(text.ToString())
        Dim written = document.DocumentElement.ChildNodes
        ' Exactly two children, the variable and then its referenced value, both in urn:UIPSTypes.
        Assert.Equal(2, written.Count)
        Assert.Equal({"urn:UIPSTypes", "urn:UIPSTypes"}, {written(0).NamespaceURI, written(1).NamespaceURI})
        Assert.Equal({"TIPSVariable", "TIPSVarValue"}, {written(0).LocalName, written(1).LocalName})

        Dim back As TIPSVariable
        Using reader As XmlReader = XmlReader.Create(New StringReader(text.ToString()))
            ' This moves the reader inside the wrapper, so Deserialize starts on the TIPSVariable
            ' element and can resolve its reference to the following value element.
            reader.ReadStartElement("Wrapper")
            back = CType(serializer.Deserialize(reader), TIPSVariable)
        End Using
        Assert.Equal(CUShort(65535), back.VariableID)
        Assert.True(back.VariableIsLocked)
        Assert.Equal(TIPSVarType.vtFloat, back.VariableValue.ValueType)
        Assert.Equal(21.5, back.VariableValue.ValueFloat)
        Assert.Equal("warm", back.VariableValue.ValueString)
    End Sub

End Class
