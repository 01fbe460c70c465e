' Converts between objects and XML text with XmlSerializer and pretty-prints XML strings.
' iPay88Manager uses StringToXmlClass to turn raw SOAP responses into typed envelopes.
Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization
Imports System.Text
Imports System.Runtime.CompilerServices
Public Module XmlUtil

    ''' <summary>
    ''' Write class to Xml string
    ''' </summary>
    Public Function XmlClassToString(xmlClass As Object) As String

        Dim setting As New XmlWriterSettings()
        ' Writing into a StringBuilder would otherwise produce a declaration that says utf-16, so
        ' the output starts at the root element instead.
        setting.OmitXmlDeclaration = True

        ' The serializer is built from the runtime type, so a derived object is written as itself.
        ' A Nothing argument fails at GetType.
        Dim xmlSerializer As New XmlSerializer(xmlClass.GetType)
        Dim sb As New StringBuilder()
        Using xw As XmlWriter = XmlWriter.Create(sb, setting)
            xmlSerializer.Serialize(xw, xmlClass)
        End Using
        Return sb.ToString

    End Function

    ''' <summary>
    ''' Bind xmlstring to input Class
    ''' </summary>
    Public Function StringToXmlClass(Of T)(XmlString As String) As T
        Dim xmlSerializer As New XmlSerializer(GetType(T))
        Dim result As T = Nothing
        Using outerReader As TextReader = New StringReader(XmlString)
            ' Malformed XML, or a root element that does not match T, raises
            ' InvalidOperationException. iPay88Manager catches this in its general handler.
            result = CType(xmlSerializer.Deserialize(outerReader), T)
        End Using

        Return result
    End Function


    Public Function FormatXMLFromString(unformattedString As String)

        Dim xmlDoc As New XmlDocument()
        ' With no resolver, DTDs and external entities named in the input are not fetched.
        xmlDoc.XmlResolver = Nothing
        ' LoadXml sits outside the Try, so malformed input throws to the caller. Only errors while
        ' writing are turned into text.
        xmlDoc.LoadXml(unformattedString)

        Dim sb As New StringBuilder()
        Dim sw As New StringWriter(sb)
        Dim xmlWriter As XmlTextWriter = Nothing

        Try
            xmlWriter = New XmlTextWriter(sw)
            xmlWriter.Formatting = Formatting.Indented
            xmlDoc.WriteTo(xmlWriter)
        Catch ex As Exception
            ' The returned text may hold partial indented output followed by this error message.
            sb.AppendFormat("Error occur in XmlUtil, FormatXMLFromString, {0}", Environment.NewLine)
            sb.AppendFormat("Error exception message: {0}", ex.Message)
        Finally
            If xmlWriter IsNot Nothing Then
                xmlWriter.Close()
            End If
        End Try
        Return sb.ToString()
    End Function

End Module
