Imports System.Xml.Serialization

''' <summary>
''' Author and contact person fields of Company_Info; names and emails are kept as plain text with
''' no format check.
''' </summary>
<XmlRoot("Contact_Info")> _
<Serializable()> _
Public Class ContactInfo
#Region "Variables..."
    ''' <summary>
    ''' Empty defaults keep all six elements present in the written output.
    ''' </summary>
    Protected _authorFirstName As String = String.Empty
    ''' <summary>
    ''' Fields are Protected, so a derived class can write them directly without going through the
    ''' property setters.
    ''' </summary>
    Protected _authorLastName As String = String.Empty
    Protected _authorEmail As String = String.Empty
    Protected _contactFirstName As String = String.Empty
    Protected _contactLastName As String = String.Empty
    ''' <summary>
    ''' When XML is read, these defaults are set before any element is applied, so an element
    ''' missing from the input leaves its property as an empty string rather than Nothing.
    ''' </summary>
    Protected _contactEmail As String = String.Empty
#End Region

#Region "Properties..."
    ''' <summary>
    ''' The XmlElement name, not the property name, is what appears in the Contact_Info XML, so
    ''' renaming the property keeps the file format while editing this string changes it.
    ''' </summary>
    <XmlElement("Author_First_Name")> _
    Public Property AuthorFirstName() As String
        Get
            Return _authorFirstName
        End Get

        Set(ByVal value As String)
            ' Stores the value unchanged; assigning Nothing replaces the empty default, and
            ' XmlSerializer then writes no Author_First_Name element at all, and the same holds
            ' for every setter here.
            _authorFirstName = value
        End Set
    End Property

    <XmlElement("Author_Last_Name")> _
    Public Property AuthorLastName() As String
        Get
            Return _authorLastName
        End Get

        Set(ByVal value As String)
            _authorLastName = value
        End Set
    End Property

    <XmlElement("Author_Email")> _
    Public Property AuthorEmail() As String
        Get
            Return _authorEmail
        End Get

        Set(ByVal value As String)
            _authorEmail = value
        End Set
    End Property

    ''' <summary>
    ''' Contact fields are separate from the author fields; nothing copies one pair into the other
    ''' when one is left empty.
    ''' </summary>
    <XmlElement("Contact_First_Name")> _
    Public Property ContactFirstName() As String
        Get
            Return _contactFirstName
        End Get

        Set(ByVal value As String)
            _contactFirstName = value
        End Set
    End Property

    <XmlElement("Contact_Last_Name")> _
    Public Property ContactLastName() As String
        Get
            Return _contactLastName
        End Get

        Set(ByVal value As String)
            _contactLastName = value
        End Set
    End Property

    <XmlElement("Contact_Email")> _
    Public Property ContactEmail() As String
        Get
            Return _contactEmail
        End Get

        Set(ByVal value As String)
            _contactEmail = value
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
