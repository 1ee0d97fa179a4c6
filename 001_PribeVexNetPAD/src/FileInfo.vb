' Keeps a file's size in bytes, kilobytes and megabytes as three independent strings for XML under
' a File_Info root. No code here derives one value from another, so a caller that changes one must
' also set the other two to keep them consistent.
Imports System.Xml.Serialization

<XmlRoot("File_Info")> _
<Serializable()> _
Public Class FileInfo
#Region "Variables..."
    Protected _sizeB As String = String.Empty
    Protected _sizeK As String = String.Empty
    Protected _sizeM As String = String.Empty
#End Region

#Region "Properties..."
    <XmlElement("File_Size_Bytes")> _
    Public Property SizeBytes() As String
        Get
            Return _sizeB
        End Get

        Set(ByVal value As String)
            _sizeB = value
        End Set
    End Property

    <XmlElement("File_Size_K")> _
    Public Property SizeKiloBytes() As String
        Get
            Return _sizeK
        End Get

        Set(ByVal value As String)
            _sizeK = value
        End Set
    End Property

    <XmlElement("File_Size_MB")> _
    Public Property SizeMegaBytes() As String
        Get
            Return _sizeM
        End Get

        Set(ByVal value As String)
            _sizeM = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()

    End Sub
#End Region

End Class
