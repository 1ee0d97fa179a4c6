' Holds the application's web addresses as plain strings, serialized to XML under an
' Application_URLs root with one fixed element name per address. Each setter stores the text
' exactly as given, and no code here checks that a value is a well-formed URI.
Imports System.Xml.Serialization

<XmlRoot("Application_URLs")> _
<Serializable()> _
Public Class ApplicationURL
#Region "Variables..."
    ''' <summary>
    ''' Every field starts as an empty string rather than Nothing, so XmlSerializer writes each
    ''' element even when it is unset, as an empty element.
    ''' </summary>
    Protected _infoURL As String = String.Empty
    Protected _orderURL As String = String.Empty
    Protected _screenShotURL As String = String.Empty
    Protected _iconURL As String = String.Empty
    Protected _xmlURL As String = String.Empty
#End Region

#Region "Properties..."
    <XmlElement("Application_Info_URL")> _
    Public Property InfoURL() As String
        Get
            Return _infoURL
        End Get

        Set(ByVal value As String)
            _infoURL = value
        End Set
    End Property

    <XmlElement("Application_Order_URL")> _
    Public Property OrderURL() As String
        Get
            Return _orderURL
        End Get

        Set(ByVal value As String)
            _orderURL = value
        End Set
    End Property

    <XmlElement("Application_Screenshot_URL")> _
    Public Property ScreenShotURL() As String
        Get
            Return _screenShotURL
        End Get

        Set(ByVal value As String)
            _screenShotURL = value
        End Set
    End Property

    <XmlElement("Application_Icon_URL")> _
    Public Property IconURL() As String
        Get
            Return _iconURL
        End Get

        Set(ByVal value As String)
            _iconURL = value
        End Set
    End Property

    <XmlElement("Application_XML_File_URL")> _
    Public Property XMLFileURL() As String
        Get
            Return _xmlURL
        End Get

        Set(ByVal value As String)
            _xmlURL = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    ''' <summary>
    ''' XmlSerializer needs this public parameterless constructor to create instances when it reads
    ''' XML.
    ''' </summary>
    Public Sub New()

    End Sub
#End Region

End Class
