' Holds the version, editor and free-text info of the description format itself, serialized under
' a MASTER_PAD_VERSION_INFO element.
Imports System.Xml.Serialization

<XmlRoot("MASTER_PAD_VERSION_INFO")> _
<Serializable()> _
Public Class MasterPADInfo
#Region "Variables..."
    Protected _version As String
    Protected _editor As String
    Protected _info As String = String.Empty
#End Region

#Region "Properties..."
    <XmlElement("MASTER_PAD_VERSION")> _
    Public Property Version() As String
        Get
            Return _version
        End Get

        Set(ByVal value As String)
            _version = value
        End Set
    End Property

    <XmlElement("MASTER_PAD_EDITOR")> _
    Public Property Editor() As String
        Get
            Return _editor
        End Get

        Set(ByVal value As String)
            _editor = value
        End Set
    End Property

    <XmlElement("MASTER_PAD_INFO")> _
    Public Property Info() As String
        Get
            Return _info
        End Get

        Set(ByVal value As String)
            _info = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    ''' <summary>
    ''' Version and editor have no field initializer, so they are set to empty here instead. After
    ''' construction all three strings are non-null and serialize as present elements.
    ''' </summary>
    Public Sub New()
        _editor = String.Empty
        _version = String.Empty
    End Sub
#End Region

End Class
