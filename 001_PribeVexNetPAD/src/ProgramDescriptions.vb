' Defines one language's keywords and five description texts, plus an English variant whose
' language is fixed. The language is never serialized as a value. It is carried by the name of the
' enclosing element, which PADManager turns into Language when reading and back into an element
' name when writing.
Imports System.Xml.Serialization

Public Class ProgramDescription
#Region "Variables..."
    Protected _lang As String = String.Empty
    Protected _keywords As String = String.Empty
    Protected _desc45 As String = String.Empty
    Protected _desc80 As String = String.Empty
    Protected _desc250 As String = String.Empty
    Protected _desc450 As String = String.Empty
    Protected _desc2000 As String = String.Empty
#End Region

#Region "Properties..."
    ''' <summary>
    ''' XmlSerializer ignores this property because the language is the name of the enclosing
    ''' element, not a child element. Any value set here must be a valid XML name for PADManager to
    ''' write it.
    ''' </summary>
    <XmlIgnore()> _
    Public Property Language() As String
        Get
            Return _lang
        End Get

        Set(ByVal value As String)
            _lang = value
        End Set
    End Property

    <XmlElement("Keywords")> _
    Public Property Keywords() As String
        Get
            Return _keywords
        End Get

        Set(ByVal value As String)
            _keywords = value
        End Set
    End Property


    <XmlElement("Char_Desc_45")> _
    Public Property Description45() As String
        Get
            Return _desc45
        End Get

        Set(ByVal value As String)
            _desc45 = value
        End Set
    End Property

    <XmlElement("Char_Desc_80")> _
    Public Property Description80() As String
        Get
            Return _desc80
        End Get

        Set(ByVal value As String)
            _desc80 = value
        End Set
    End Property

    <XmlElement("Char_Desc_250")> _
    Public Property Description250() As String
        Get
            Return _desc250
        End Get

        Set(ByVal value As String)
            _desc250 = value
        End Set
    End Property

    <XmlElement("Char_Desc_450")> _
    Public Property Description450() As String
        Get
            Return _desc450
        End Get

        Set(ByVal value As String)
            _desc450 = value
        End Set
    End Property

    <XmlElement("Char_Desc_2000")> _
    Public Property Description2000() As String
        Get
            Return _desc2000
        End Get

        Set(ByVal value As String)
            _desc2000 = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()

    End Sub
#End Region

End Class

''' <summary>
''' Language is preset to English, so callers need not set it. PADManager's loader skips elements
''' named English when it gathers the other languages.
''' </summary>
<XmlRoot("English")> _
<Serializable()> _
Public Class EnglishProgramDescription
    Inherits ProgramDescription
#Region "Constructors..."
    Public Sub New()
        Me.Language = "English"
    End Sub
#End Region
End Class
