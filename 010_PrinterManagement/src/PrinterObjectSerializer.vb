' Converts objects to and from XML with XmlSerializer. One path writes the XML straight to a file.
' The other pair turns the XML bytes into a Base64 string and back, so a value from Serialize can
' be stored or passed as plain text and rebuilt with Deserialize of the same type.
Imports System.IO
Imports System.Xml.Serialization
Public Class PrinterObjectSerializer
    Public Shared Sub SerializeToFile(Of T)(ByVal item As T, ByVal OutputFilePath As String)
        Dim xmlSerializer As New XmlSerializer(GetType(T), OutputFilePath)
        Using myWriter As New StreamWriter(OutputFilePath)
            xmlSerializer.Serialize(myWriter, item)
        End Using
    End Sub

    Public Shared Function Serialize(Of T)(ByVal item As T) As String
        Dim xmlSerializer As New XmlSerializer(GetType(T))
        Dim result As String = Nothing
        Using ms As New MemoryStream()
            xmlSerializer.Serialize(ms, item)
            ' The XML bytes are Base64-encoded, so the result holds only text-safe characters and
            ' must be decoded before it can be read as XML.
            result = Convert.ToBase64String(ms.ToArray())
        End Using
        Return result
    End Function

    Public Shared Function Deserialize(Of T)(ByVal Request As String) As T
        Dim xmlSerializer As New XmlSerializer(GetType(T))
        Dim result As T = Nothing
        ' Request must be Base64 text such as Serialize returns; other text makes FromBase64String
        ' throw, and this method passes that exception on to the caller.
        Using ms As New System.IO.MemoryStream(Convert.FromBase64String(Request))
            result = CType(xmlSerializer.Deserialize(ms), T)
        End Using
        Return result
    End Function

End Class
