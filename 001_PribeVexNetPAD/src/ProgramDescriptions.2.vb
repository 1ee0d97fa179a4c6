' Defines plain data classes that XmlSerializer maps onto named XML nodes: program descriptions,
' program details, web links and support contacts. Each public property reads or writes one
' protected or private field, and the XmlElement attribute gives its element name. Every
' constructor sets strings to String.Empty and creates each child object, so a new instance has no
' null members and XmlSerializer writes each element, empty or not, instead of leaving it out.
' ProgramInfo keeps its release date as three separate strings, and ReleaseDate converts between
' them and a Date.
Option Strict On
Option Explicit On

Imports System
Imports System.Collections.Generic
Imports System.Xml.Serialization


#Region " Program Descriptions "

''' -----------------------------------------------------------------------------
''' Project	 : PribeVex.Net.PAD
''' Class	 : ProgramDescriptions
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Represents the <c>Program_Descriptions</c> node element.
''' </summary>
''' -----------------------------------------------------------------------------
<Serializable, XmlRoot("Program_Descriptions")> _
Public Class ProgramDescriptions

    ''' <summary>
    ''' Holds the one description that serializes as the English child element.
    ''' </summary>
    Private _eng As EnglishProgramDescription
    ''' <summary>
    ''' Holds further descriptions that exist only in memory, because Other is marked XmlIgnore.
    ''' </summary>
    Private _other As List(Of ProgramDescription)

    <XmlElement("English")> _
    Public Property English() As EnglishProgramDescription
        Get
            Return _eng
        End Get
        Set(ByVal value As EnglishProgramDescription)
            _eng = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer never writes or reads this list, so its entries are lost on a save and reload.
    ''' It is ReadOnly, so callers add and remove items on the shared list and cannot replace it.
    ''' </summary>
    <XmlIgnore()> _
    Public ReadOnly Property Other() As List(Of ProgramDescription)
        Get
            Return _other
        End Get
    End Property

    ''' <summary>
    ''' Both members are created here, so English is never Nothing unless a caller assigns Nothing,
    ''' and Other is always a list that can be used.
    ''' </summary>
    Public Sub New()
        _eng = New EnglishProgramDescription()
        _other = New List(Of ProgramDescription)()
    End Sub
End Class

#End Region

#Region " Program Info "

''' -----------------------------------------------------------------------------
''' Project	 : PribeVex.Net.PAD
''' Class	 : ProgramInfo
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Represents the <c>Program_Info</c> node element and its children.
''' </summary>
''' -----------------------------------------------------------------------------
<Serializable(), XmlRoot("Program_Info")> _
Public Class ProgramInfo

    ''' <summary>
    ''' The fields are Protected, so a derived class can set them directly and skip the property
    ''' setters.
    ''' </summary>
    Protected _name As String
    Protected _version As String
    Protected _releaseMonth As String
    Protected _releaseDay As String
    Protected _releaseYear As String
    Protected _costDollars As String
    Protected _costOtherCode As String
    Protected _costOther As String
    Protected _type As String
    Protected _releaseStatus As String
    Protected _installSupport As String
    Protected _osSupport As String
    Protected _language As String
    Protected _changeInfo As String
    Protected _specificCategory As String
    Protected _categoryClass As String
    Protected _systemRequirements As String
    Protected _fileInfo As FileInfo
    Protected _expInfo As ExpireInfo

    <XmlElement("Program_Name")> _
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property

    <XmlElement("Program_Version")> _
    Public Property Version() As String
        Get
            Return _version
        End Get
        Set(ByVal value As String)
            _version = value
        End Set
    End Property

    ''' <summary>
    ''' Month, day and year are stored as text exactly as they appear in the XML. ReleaseDate is the
    ''' only member that reads them as numbers.
    ''' </summary>
    <XmlElement("Program_Release_Month")> _
    Public Property ReleaseMonth() As String
        Get
            Return _releaseMonth
        End Get
        Set(ByVal value As String)
            _releaseMonth = value
        End Set
    End Property

    <XmlElement("Program_Release_Day")> _
    Public Property ReleaseDay() As String
        Get
            Return _releaseDay
        End Get
        Set(ByVal value As String)
            _releaseDay = value
        End Set
    End Property

    <XmlElement("Program_Release_Year")> _
    Public Property ReleaseYear() As String
        Get
            Return _releaseYear
        End Get
        Set(ByVal value As String)
            _releaseYear = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore stops this Date from being serialized a second time, since the three string
    ''' elements already carry its value.
    ''' </summary>
    <XmlIgnore()> _
    Public Property ReleaseDate() As Date
        Get
            ' CInt throws InvalidCastException when any part is empty, which is the state a new
            ' instance starts in. DateTime throws ArgumentOutOfRangeException for an impossible
            ' combination such as month "13". For example, month "03" and day "7" become 3 and 7.
            Return New DateTime(CInt(ReleaseYear), CInt(ReleaseMonth), CInt(ReleaseDay))
        End Get
        Set(ByVal value As Date)
            ' The year is written without padding, so a year below 1000 would produce fewer than
            ' four digits.
            Me.ReleaseYear = CStr(value.Year)
            ' IIf returns Object and evaluates both branches, so Option Strict needs the outer
            ' CStr. Month 3 becomes "03", while month 11 falls to the second branch and becomes
            ' "11".
            Me.ReleaseMonth = CStr(IIf(value.Month < 10, "0" & CStr(value.Month), value.Month))
            ' Uses the same two-digit padding as the month, so day 5 becomes "05".
            Me.ReleaseDay = CStr(IIf(value.Day < 10, "0" & CStr(value.Day), value.Day))
        End Set
    End Property

    ''' <summary>
    ''' The cost fields stay as free text, and no numeric check is made when they are set or
    ''' serialized.
    ''' </summary>
    <XmlElement("Program_Cost_Dollars")> _
    Public Property CostDollars() As String
        Get
            Return _costDollars
        End Get
        Set(ByVal value As String)
            _costDollars = value
        End Set
    End Property

    <XmlElement("Program_Cost_Other_Code")> _
    Public Property CostOtherCode() As String
        Get
            Return _costOtherCode
        End Get
        Set(ByVal value As String)
            _costOtherCode = value
        End Set
    End Property

    <XmlElement("Program_Cost_Other")> _
    Public Property CostOther() As String
        Get
            Return _costOther
        End Get
        Set(ByVal value As String)
            _costOther = value
        End Set
    End Property

    <XmlElement("Program_Type")> _
    Public Property Type() As String
        Get
            Return _type
        End Get
        Set(ByVal value As String)
            _type = value
        End Set
    End Property

    <XmlElement("Program_Release_Status")> _
    Public Property ReleaseStatus() As String
        Get
            Return _releaseStatus
        End Get
        Set(ByVal value As String)
            _releaseStatus = value
        End Set
    End Property

    <XmlElement("Program_Install_Support")> _
    Public Property InstallSupport() As String
        Get
            Return _installSupport
        End Get
        Set(ByVal value As String)
            _installSupport = value
        End Set
    End Property

    <XmlElement("Program_OS_Support")> _
    Public Property OSSupport() As String
        Get
            Return _osSupport
        End Get
        Set(ByVal value As String)
            _osSupport = value
        End Set
    End Property

    <XmlElement("Program_Language")> _
    Public Property Language() As String
        Get
            Return _language
        End Get
        Set(ByVal value As String)
            _language = value
        End Set
    End Property

    <XmlElement("Program_Change_Info")> _
    Public Property ChangeInfo() As String
        Get
            Return _changeInfo
        End Get
        Set(ByVal value As String)
            _changeInfo = value
        End Set
    End Property

    <XmlElement("Program_Specific_Category")> _
    Public Property SpecificCategory() As String
        Get
            Return _specificCategory
        End Get
        Set(ByVal value As String)
            _specificCategory = value
        End Set
    End Property

    <XmlElement("Program_Category_Class")> _
    Public Property CategoryClass() As String
        Get
            Return _categoryClass
        End Get
        Set(ByVal value As String)
            _categoryClass = value
        End Set
    End Property

    <XmlElement("Program_System_Requirements")> _
    Public Property SystemRequirements() As String
        Get
            Return _systemRequirements
        End Get
        Set(ByVal value As String)
            _systemRequirements = value
        End Set
    End Property

    ''' <summary>
    ''' A new instance always starts with a FileInfo from the constructor, so the File_Info element
    ''' is written unless a caller sets this to Nothing.
    ''' </summary>
    <XmlElement("File_Info")> _
    Public Property FileInformation() As FileInfo
        Get
            Return _fileInfo
        End Get
        Set(ByVal value As FileInfo)
            _fileInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Like FileInformation, this starts as a new object, so the Expire_Info element is present by
    ''' default.
    ''' </summary>
    <XmlElement("Expire_Info")> _
    Public Property ExpireInformation() As ExpireInfo
        Get
            Return _expInfo
        End Get
        Set(ByVal value As ExpireInfo)
            _expInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Every string starts as String.Empty and never as Nothing. As a result, XmlSerializer writes
    ''' each element of a default instance as an empty element instead of omitting it.
    ''' </summary>
    Public Sub New()
        _name = String.Empty
        _version = String.Empty
        _releaseMonth = String.Empty
        _releaseDay = String.Empty
        _releaseYear = String.Empty
        _costDollars = String.Empty
        _costOtherCode = String.Empty
        _costOther = String.Empty
        _type = String.Empty
        _releaseStatus = String.Empty
        _installSupport = String.Empty
        _osSupport = String.Empty
        _language = String.Empty
        _changeInfo = String.Empty
        _specificCategory = String.Empty
        _categoryClass = String.Empty
        _systemRequirements = String.Empty
        ' Creates the child objects so that nested properties can be set directly, for example
        ' FileInformation's members, without a null check first.
        _fileInfo = New FileInfo()
        _expInfo = New ExpireInfo()
    End Sub
End Class

#End Region

#Region " Web and Support Info "

''' -----------------------------------------------------------------------------
''' Project	 : PribeVex.Net.PAD
''' Class	 : WebInfo
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Represents the <c>Web_Info</c> node element and its children.
''' </summary>
''' -----------------------------------------------------------------------------
<Serializable(), XmlRoot("Web_Info")> _
Public Class WebInfo

    ''' <summary>
    ''' Each field holds one child object, and each child object serializes as a single element that
    ''' carries its own URL entries.
    ''' </summary>
    Private _appURL As ApplicationURL
    Private _downloadURL As DownloadURL

    ''' <summary>
    ''' The property name is plural, but it holds one ApplicationURL object that serializes as the
    ''' single Application_URLs element.
    ''' </summary>
    <XmlElement("Application_URLs")> _
    Public Property ApplicationURLs() As ApplicationURL
        Get
            Return _appURL
        End Get
        Set(ByVal value As ApplicationURL)
            _appURL = value
        End Set
    End Property

    <XmlElement("Download_URLs")> _
    Public Property DownloadURLs() As DownloadURL
        Get
            Return _downloadURL
        End Get
        Set(ByVal value As DownloadURL)
            _downloadURL = value
        End Set
    End Property

    ''' <summary>
    ''' Creates both children so that a new WebInfo writes both URL elements and callers can fill
    ''' them in straight away.
    ''' </summary>
    Public Sub New()
        _appURL = New ApplicationURL()
        _downloadURL = New DownloadURL()
    End Sub
End Class

''' -----------------------------------------------------------------------------
''' Project	 : PribeVex.Net.PAD
''' Class	 : SupportInfo
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Represents the <c>Support_Info</c> node element and its children.
''' </summary>
''' -----------------------------------------------------------------------------
<Serializable(), XmlRoot("Support_Info")> _
Public Class SupportInfo

    ''' <summary>
    ''' Email, phone and fax values are kept as plain strings, and no format is checked when they
    ''' are set.
    ''' </summary>
    Protected _salesEmail As String
    Protected _supportEmail As String
    Protected _generalEmail As String
    Protected _salesPhone As String
    Protected _supportPhone As String
    Protected _generalPhone As String
    Protected _fax As String

    <XmlElement("Sales_Email")> _
    Public Property SalesEmail() As String
        Get
            Return _salesEmail
        End Get
        Set(ByVal value As String)
            _salesEmail = value
        End Set
    End Property

    <XmlElement("Support_Email")> _
    Public Property SupportEmail() As String
        Get
            Return _supportEmail
        End Get
        Set(ByVal value As String)
            _supportEmail = value
        End Set
    End Property

    <XmlElement("General_Email")> _
    Public Property GeneralEmail() As String
        Get
            Return _generalEmail
        End Get
        Set(ByVal value As String)
            _generalEmail = value
        End Set
    End Property

    <XmlElement("Sales_Phone")> _
    Public Property SalesPhone() As String
        Get
            Return _salesPhone
        End Get
        Set(ByVal value As String)
            _salesPhone = value
        End Set
    End Property

    <XmlElement("Support_Phone")> _
    Public Property SupportPhone() As String
        Get
            Return _supportPhone
        End Get
        Set(ByVal value As String)
            _supportPhone = value
        End Set
    End Property

    <XmlElement("General_Phone")> _
    Public Property GeneralPhone() As String
        Get
            Return _generalPhone
        End Get
        Set(ByVal value As String)
            _generalPhone = value
        End Set
    End Property

    ''' <summary>
    ''' The property is named Fax, but it serializes as Fax_Phone. Renaming the property leaves the
    ''' XML unchanged, while changing the attribute breaks reading existing files.
    ''' </summary>
    <XmlElement("Fax_Phone")> _
    Public Property Fax() As String
        Get
            Return _fax
        End Get
        Set(ByVal value As String)
            _fax = value
        End Set
    End Property

    ''' <summary>
    ''' Sets every contact field to String.Empty, so a default SupportInfo writes all seven elements
    ''' empty and a reader sees no missing nodes.
    ''' </summary>
    Public Sub New()
        _salesEmail = String.Empty
        _supportEmail = String.Empty
        _generalEmail = String.Empty
        _salesPhone = String.Empty
        _supportPhone = String.Empty
        _generalPhone = String.Empty
        _fax = String.Empty
    End Sub
End Class

#End Region
