' Holds the distribution terms and the licence agreement text as two strings, serialized under a
' Permissions element.
Imports System.Xml.Serialization

<XmlRoot("Permissions")> _
<Serializable()> _
Public Class Permission
#Region "Variables..."
    ''' <summary>
    ''' Unlike the other sections, these fields start as Nothing, so XmlSerializer leaves the
    ''' elements out until a value is assigned.
    ''' </summary>
    Protected _distribution As String
    Protected _EULA As String
#End Region

#Region "Properties..."
    <XmlElement("Distribution_Permissions")> _
    Public Property Distribution() As String
        Get
            Return _distribution
        End Get

        Set(ByVal value As String)
            _distribution = value
        End Set
    End Property

    <XmlElement("EULA")> _
    Public Property EULA() As String
        Get
            Return _EULA
        End Get

        Set(ByVal value As String)
            _EULA = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()
    End Sub
#End Region

End Class
