' Holds the company's postal address, its website address and two nested groups of contact and
' support details as one XML fragment under a Company_Info root. Each property maps to a fixed
' element name, and values pass through unchanged in both directions. The nested objects are
' created along with the instance, so a caller can set their properties at once without creating
' them first.
Imports System.Xml.Serialization

<XmlRoot("Company_Info")> _
<Serializable()> _
Public Class CompanyInfo
#Region "Variables..."
    ''' <summary>
    ''' String fields start empty, so every element is written even when unset. If a setter is given
    ''' Nothing, XmlSerializer drops that element from the output.
    ''' </summary>
    Protected _companyName As String = String.Empty
    Protected _address1 As String = String.Empty
    Protected _address2 As String = String.Empty
    Protected _city As String = String.Empty
    Protected _state As String = String.Empty
    Protected _zip As String = String.Empty
    Protected _country As String = String.Empty
    Protected _websiteURL As String = String.Empty
    ''' <summary>
    ''' Created eagerly so ContactInformation does not start as Nothing. Code that chains into it
    ''' needs no null check unless a caller later assigns Nothing.
    ''' </summary>
    Protected _contactInfo As ContactInfo = New ContactInfo()
    Protected _supportInfo As SupportInfo = New SupportInfo()
#End Region

#Region "Properties..."
    ''' <summary>
    ''' Readers of the XML match on these element strings, such as City_Town and Zip_Postal_Code.
    ''' Renaming a property leaves the format as it is, but editing an attribute string changes the
    ''' format.
    ''' </summary>
    <XmlElement("Company_Name")> _
    Public Property CompanyName() As String
        Get
            Return _companyName
        End Get

        Set(ByVal value As String)
            _companyName = value
        End Set
    End Property

    <XmlElement("Address_1")> _
    Public Property Address1() As String
        Get
            Return _address1
        End Get

        Set(ByVal value As String)
            _address1 = value
        End Set
    End Property

    <XmlElement("Address_2")> _
    Public Property Address2() As String
        Get
            Return _address2
        End Get

        Set(ByVal value As String)
            _address2 = value
        End Set
    End Property

    <XmlElement("City_Town")> _
    Public Property City() As String
        Get
            Return _city
        End Get

        Set(ByVal value As String)
            _city = value
        End Set
    End Property

    <XmlElement("State_Province")> _
    Public Property State() As String
        Get
            Return _state
        End Get

        Set(ByVal value As String)
            _state = value
        End Set
    End Property

    <XmlElement("Zip_Postal_Code")> _
    Public Property ZIP() As String
        Get
            Return _zip
        End Get

        Set(ByVal value As String)
            _zip = value
        End Set
    End Property

    <XmlElement("Country")> _
    Public Property Country() As String
        Get
            Return _country
        End Get

        Set(ByVal value As String)
            _country = value
        End Set
    End Property

    <XmlElement("Company_WebSite_URL")> _
    Public Property WebSiteURL() As String
        Get
            Return _websiteURL
        End Get

        Set(ByVal value As String)
            _websiteURL = value
        End Set
    End Property
    <XmlElement("Contact_Info")> _
    Public Property ContactInformation() As ContactInfo
        Get
            Return _contactInfo
        End Get

        Set(ByVal value As ContactInfo)
            _contactInfo = value
        End Set
    End Property

    <XmlElement("Support_Info")> _
    Public Property SupportInformation() As SupportInfo
        Get
            Return _supportInfo
        End Get

        Set(ByVal value As SupportInfo)
            _supportInfo = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()

    End Sub
#End Region

End Class
