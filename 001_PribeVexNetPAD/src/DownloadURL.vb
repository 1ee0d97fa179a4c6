Imports System.Xml.Serialization

''' <summary>
''' Four independent download addresses stored as text; nothing checks that they are valid URLs.
''' </summary>
<XmlRoot("Download_URLs")> _
<Serializable()> _
Public Class DownloadURL
#Region "Variables..."
    ''' <summary>
    ''' Empty defaults keep every element present in the output.
    ''' </summary>
    Protected _primaryDownloadURL As String = String.Empty
    ''' <summary>
    ''' While XML is read, the parameterless constructor runs first, so any URL element missing from
    ''' the input stays an empty string instead of Nothing.
    ''' </summary>
    Protected _secondaryDownloadURL As String = String.Empty
    Protected _additionalDownloadURL1 As String = String.Empty
    Protected _additionalDownloadURL2 As String = String.Empty
#End Region

#Region "Properties..."
    ''' <summary>
    ''' The Download_URLs XML uses these element names; changing a string here changes the format
    ''' readers expect, while renaming the property does not.
    ''' </summary>
    <XmlElement("Primary_Download_URL")> _
    Public Property PrimaryDownloadURL() As String
        Get
            Return _primaryDownloadURL
        End Get

        Set(ByVal value As String)
            ' No trimming or validation happens here; a value of Nothing makes XmlSerializer skip
            ' the element, undoing the empty-string default.
            _primaryDownloadURL = value
        End Set
    End Property

    <XmlElement("Secondary_Download_URL")> _
    Public Property SecondaryDownloadURL() As String
        Get
            Return _secondaryDownloadURL
        End Get

        Set(ByVal value As String)
            _secondaryDownloadURL = value
        End Set
    End Property
    ''' <summary>
    ''' The two additional addresses are plain extra slots with no ordering rule; either can be
    ''' filled while the other or the secondary stays empty.
    ''' </summary>
    <XmlElement("Additional_Download_URL_1")> _
    Public Property AdditionalDownloadURL1() As String
        Get
            Return _additionalDownloadURL1
        End Get

        Set(ByVal value As String)
            _additionalDownloadURL1 = value
        End Set
    End Property
    <XmlElement("Additional_Download_URL_2")> _
    Public Property AdditionalDownloadURL2() As String
        Get
            Return _additionalDownloadURL2
        End Get

        Set(ByVal value As String)
            _additionalDownloadURL2 = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    ''' <summary>
    ''' Required parameterless constructor for XmlSerializer.
    ''' </summary>
    Public Sub New()

    End Sub
#End Region


End Class
