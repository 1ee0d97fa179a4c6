' Stores expiry details as strings for XML under an Expire_Info root. ExpireDate offers a Date
' view over the separate year, month and day strings. Only the string properties are serialized,
' and ExpireDate is rebuilt from them on each read and split back into them on each write.
Imports System.Xml.Serialization

<XmlRoot("Expire_Info")> _
<Serializable()> _
Public Class ExpireInfo
#Region "Variables..."
    ''' <summary>
    ''' Every value, including the flag and the count, is kept as text, so no range or format is
    ''' enforced when a value is set or loaded.
    ''' </summary>
    Protected _hasExpire As String = String.Empty
    Protected _count As String = String.Empty
    Protected _basedOn As String = String.Empty
    Protected _otherInfo As String = String.Empty
    Protected _month As String = String.Empty
    Protected _day As String = String.Empty
    Protected _year As String = String.Empty
#End Region

#Region "Properties..."
    <XmlElement("Has_Expire_Info")> _
    Public Property HasExpireInformaton() As String
        Get
            Return _hasExpire
        End Get

        Set(ByVal value As String)
            _hasExpire = value
        End Set
    End Property

    <XmlElement("Expire_Count")> _
    Public Property ExpireCount() As String
        Get
            Return _count
        End Get

        Set(ByVal value As String)
            _count = value
        End Set
    End Property

    <XmlElement("Expire_Based_On")> _
    Public Property ExpireBase() As String
        Get
            Return _basedOn
        End Get

        Set(ByVal value As String)
            _basedOn = value
        End Set
    End Property

    <XmlElement("Expire_Other_Info")> _
    Public Property OtherInfo() As String
        Get
            Return _otherInfo
        End Get

        Set(ByVal value As String)
            _otherInfo = value
        End Set
    End Property

    <XmlElement("Expire_Month")> _
    Public Property ExpireMonth() As String
        Get
            Return _month
        End Get

        Set(ByVal value As String)
            _month = value
        End Set
    End Property

    <XmlElement("Expire_Day")> _
    Public Property ExpireDay() As String
        Get
            Return _day
        End Get

        Set(ByVal value As String)
            _day = value
        End Set
    End Property

    <XmlElement("Expire_Year")> _
    Public Property ExpireYear() As String
        Get
            Return _year
        End Get

        Set(ByVal value As String)
            _year = value
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer ignores this property, so the date appears in the XML only through the three
    ''' string elements and is not written twice.
    ''' </summary>
    <XmlIgnore()> _
    Public Property ExpireDate() As Date
        Get
            ' The three strings are implicitly converted to integers. They must hold numeric text
            ' forming a real date: an empty part, or day 31 with month 04, makes the getter throw.
            Return New Date(ExpireYear, ExpireMonth, ExpireDay)
        End Get
        Set(ByVal value As Date)
            ExpireYear = value.Year
            ' Month and day are padded to two digits, so month 3 becomes 03 while day 12 stays 12.
            ' The year is stored as its plain number text.
            ExpireMonth = IIf(value.Month < 10, "0" & value.Month, value.Month)
            ExpireDay = IIf(value.Day < 10, "0" & value.Day, value.Day)
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()

    End Sub
#End Region


End Class
