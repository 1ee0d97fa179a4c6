' Represents a whole program description document rooted at XML_DIZ_INFO and converts it to and
' from XML. The constructor runs the trial check and then creates an empty object for each
' section. All Load overloads funnel into the stream version, and GetPAD and GetPADStream both
' build on GetPADXML. XmlSerializer does not handle descriptions in languages other than English:
' GetPADXML appends them to the tree by hand, and Load reads them back in a second pass over the
' same stream.
Imports System.Xml.Serialization

<XmlRoot("XML_DIZ_INFO")> _
<Serializable()> _
Public Class PADManager
#Region "Variables..."
    Protected _masterInfo As MasterPADInfo
    Protected _compInfo As CompanyInfo
    Protected _webInfo As WebInfo
    Protected _progInfo As ProgramInfo
    Protected _perm As Permission
    Protected _descriptions As ProgramDescriptions
#End Region

#Region "Properties..."
    <XmlElement("MASTER_PAD_VERSION_INFO")> _
    Public Property MasterInfo() As MasterPADInfo
        Get
            Return _masterInfo
        End Get

        Set(ByVal value As MasterPADInfo)
            _masterInfo = value
        End Set
    End Property
    <XmlElement("Company_Info")> _
    Public Property CompanyInformation() As CompanyInfo
        Get
            Return _compInfo
        End Get

        Set(ByVal value As CompanyInfo)
            _compInfo = value
        End Set
    End Property
    <XmlElement("Program_Info")> _
    Public Property ProgramInformation() As ProgramInfo
        Get
            Return _progInfo
        End Get

        Set(ByVal value As ProgramInfo)
            _progInfo = value
        End Set
    End Property

    <XmlElement("Program_Descriptions")> _
    Public Property Descriptions() As ProgramDescriptions
        Get
            Return _descriptions
        End Get

        Set(ByVal value As ProgramDescriptions)
            _descriptions = value
        End Set
    End Property
    <XmlElement("Web_Info")> _
    Public Property WebInformation() As WebInfo
        Get
            Return _webInfo
        End Get

        Set(ByVal value As WebInfo)
            _webInfo = value
        End Set
    End Property
    <XmlElement("Permissions")> _
     Public Property Permissions() As Permission
        Get
            Return _perm
        End Get

        Set(ByVal value As Permission)
            _perm = value
        End Set
    End Property
#End Region

#Region "Constructors..."
    Public Sub New()
        ' The trial check runs first, so constructing a PADManager throws once the trial has
        ' expired. XmlSerializer also calls this constructor, so Load runs the check again for the
        ' temporary instance it deserializes.
        Lic.CheckLic()
        _masterInfo = New MasterPADInfo
        _compInfo = New CompanyInfo
        _webInfo = New WebInfo
        _progInfo = New ProgramInfo
        _perm = New Permission
        _descriptions = New ProgramDescriptions
    End Sub
#End Region

#Region "Public functions..."
    Public Function GetPAD() As String
        ' GetPADStream returns a rewound MemoryStream. This method owns that stream, reads it to
        ' the end as text and then closes it.
        Dim ms As System.IO.Stream = GetPADStream()
        Dim result As String
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(ms)
        ms.Position = 0
        result = sr.ReadToEnd
        sr.Close()
        ms.Close()
        Return result
    End Function

    Public Function GetPADXML() As Xml.XmlDocument
        Dim s As New System.IO.MemoryStream()
        Dim doc As New System.Xml.XmlDocument
        ' Serializing into memory and loading the result into an XmlDocument gives an editable
        ' tree, which lets the code add elements whose names are known only at run time.
        Dim serializer As New System.Xml.Serialization.XmlSerializer(Me.GetType)
        serializer.Serialize(s, Me)
        s.Position = 0
        doc.Load(s)
        s.Close()
        ' This path must match both the class's XmlRoot name and the XmlElement name on
        ' Descriptions, so all three strings change together.
        Dim mainDesNode As System.Xml.XmlElement = doc.SelectSingleNode("XML_DIZ_INFO/Program_Descriptions")

        'Write other descriptions...
        Dim desc As ProgramDescription
        For Each desc In Descriptions.Other
            ' Each language becomes an element named after Language; a German entry, for example,
            ' yields a German element with Keywords and five Char_Desc children. An empty
            ' Language, or one that contains spaces, is not a valid XML name, and CreateElement
            ' throws.
            Dim tempDesc As System.Xml.XmlElement = doc.CreateElement(desc.Language)
            mainDesNode.AppendChild(tempDesc)

            Dim des As System.Xml.XmlElement = doc.CreateElement("Keywords")
            des.InnerText = desc.Keywords
            tempDesc.AppendChild(des)

            des = doc.CreateElement("Char_Desc_45")
            des.InnerText = desc.Description45
            tempDesc.AppendChild(des)

            des = doc.CreateElement("Char_Desc_80")
            des.InnerText = desc.Description80
            tempDesc.AppendChild(des)

            des = doc.CreateElement("Char_Desc_250")
            des.InnerText = desc.Description250
            tempDesc.AppendChild(des)

            des = doc.CreateElement("Char_Desc_450")
            des.InnerText = desc.Description450
            tempDesc.AppendChild(des)

            des = doc.CreateElement("Char_Desc_2000")
            des.InnerText = desc.Description2000
            tempDesc.AppendChild(des)
        Next
        Return doc
    End Function

    Public Function GetPADStream() As System.IO.Stream
        Dim s As New System.IO.MemoryStream()

        Dim doc As System.Xml.XmlDocument = GetPADXML()
        ' The stream is rewound after saving so the caller reads it from the start. The caller
        ' owns the stream and must close it.
        doc.Save(s)
        s.Position = 0
        Return s
    End Function
    Public Sub Load(ByVal url As Uri)
        Dim w As New System.Net.WebClient
        Dim ms As New System.IO.MemoryStream()
        ' The whole response is buffered in memory because Load(Stream) seeks back to the start
        ' twice.
        Dim b() As Byte = w.DownloadData(url)
        w.Dispose()
        ms.Write(b, 0, b.Length)
        Load(ms)
        ms.Close()
    End Sub
    Public Sub Load(ByVal fileName As String)
        Using s As New System.IO.FileStream(fileName, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            Load(s)
        End Using
    End Sub
    Public Sub Load(ByVal _stream As System.IO.Stream)
        Dim serializer As New System.Xml.Serialization.XmlSerializer(Me.GetType)
        ' The stream is read twice, first by the serializer and then by the XmlDocument, so it
        ' must support seeking. Any position the caller left it at is ignored.
        _stream.Position = 0
        Dim pad As PADManager = CType(serializer.Deserialize(_stream), PADManager)

        ' Sections are copied from the temporary instance, so this instance itself ends up holding
        ' the loaded data.
        MasterInfo = pad.MasterInfo
        ProgramInformation = pad.ProgramInformation
        WebInformation = pad.WebInformation
        CompanyInformation = pad.CompanyInformation
        Permissions = pad.Permissions
        _descriptions = pad.Descriptions
        pad = Nothing
        'Fill only other descripton
        Dim doc As New System.Xml.XmlDocument
        ' Clearing the resolver stops the document from fetching external resources, such as a
        ' referenced DTD, while it loads.
        doc.XmlResolver = Nothing
        _stream.Position = 0
        doc.Load(_stream)
        Dim mainDesNode As System.Xml.XmlNode = doc.SelectSingleNode("XML_DIZ_INFO/Program_Descriptions")

        'Read other descriptions...
        Dim oDesc As System.Xml.XmlNode
        ' Every child of Program_Descriptions except English is treated as a language block; a
        ' French element, for example, yields a description whose Language is French. The input
        ' must contain this path, or mainDesNode is Nothing and the loop throws.
        For Each oDesc In mainDesNode.ChildNodes
            If Not oDesc.Name.Equals("English") Then
                Dim desc As New ProgramDescription
                desc.Language = oDesc.Name
                'Keywords
                Dim node As System.Xml.XmlNode = oDesc.SelectSingleNode("Keywords")
                ' A child missing from a block is skipped, so that field keeps its empty-string
                ' default.
                If node IsNot Nothing Then
                    desc.Keywords = node.InnerText
                End If
                'Char_Desc_45
                node = oDesc.SelectSingleNode("Char_Desc_45")
                If node IsNot Nothing Then
                    desc.Description45 = node.InnerText
                End If
                'Char_Desc_80
                node = oDesc.SelectSingleNode("Char_Desc_80")
                If node IsNot Nothing Then
                    desc.Description80 = node.InnerText
                End If
                'Char_Desc_250
                node = oDesc.SelectSingleNode("Char_Desc_250")
                If node IsNot Nothing Then
                    desc.Description250 = node.InnerText
                End If
                'Char_Desc_450
                node = oDesc.SelectSingleNode("Char_Desc_450")
                If node IsNot Nothing Then
                    desc.Description450 = node.InnerText
                End If
                'Char_Desc_2000
                node = oDesc.SelectSingleNode("Char_Desc_2000")
                If node IsNot Nothing Then
                    desc.Description2000 = node.InnerText
                End If
                _descriptions.Other.Add(desc)
            End If
        Next
    End Sub
#End Region

End Class
