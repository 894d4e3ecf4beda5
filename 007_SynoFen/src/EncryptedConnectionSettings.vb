''' <summary>
''' Connection details for a remote service, which serialize under explicitly set XML element names.
''' </summary>
<Serializable()>
Public Class EncryptedConnectionSettings
    ''' <summary>
    ''' Changing any element name stops XmlSerializer from reading data saved under the old name.
    ''' </summary>
    <Xml.Serialization.XmlElement("pilot")>
    Public Property BaseURL As String
    <Xml.Serialization.XmlElement("foot")>
    Public Property Username As String
    <Xml.Serialization.XmlElement("future")>
    Public Property Password As String
    <Xml.Serialization.XmlElement("fashionable")>
    Public Property PartnerId As String
    <Xml.Serialization.XmlElement("jellyfish")>
    Public Property Location As String
End Class
