Imports System.IO
Imports Microsoft.Win32
Imports PribeVex.Net.PAD
Imports Xunit

' One class, so that the trial test never runs beside the others while CKV is moved.
Public Class PADManagerTests

    ''' <summary>
    ''' Path to sample.xml beside the test assembly. LoadFromFile and LoadFromWebAddress both read
    ''' it, and AssertSample holds the values it is expected to contain.
    ''' </summary>
    Private Shared ReadOnly SamplePath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample.xml")

    ''' <summary>
    ''' Builds a manager whose dates have single-digit months and days, plus exactly one non-English
    ''' description. The output and round-trip tests check these values against it.
    ''' </summary>
    Private Shared Function NewFilledPAD() As PADManager
        Dim pad As New PADManager()
        pad.CompanyInformation.CompanyName = "Example Tools Ltd"
        pad.ProgramInformation.Name = "Sync Helper"
        ' March 7 should appear as month "03" and day "07". The expiry date of January 5 likewise
        ' should give "01" and "05".
        pad.ProgramInformation.ReleaseDate = New Date(2026, 3, 7)
        pad.ProgramInformation.ExpireInformation.ExpireDate = New Date(2027, 1, 5)
        pad.Descriptions.English.Keywords = "sync"
        pad.Descriptions.English.Description45 = "Keeps two folders in step"
        Dim german As New ProgramDescription()
        german.Language = "German"
        german.Keywords = "abgleich"
        german.Description45 = "Hält zwei Ordner gleich"
        german.Description2000 = "Ein langer Text"
        pad.Descriptions.Other.Add(german)
        Return pad
    End Function

    ''' <summary>
    ''' Assert.Single fails unless Other holds exactly one description, so sample.xml must list
    ''' French as its only extra language.
    ''' </summary>
    Private Shared Sub AssertSample(pad As PADManager)
        Assert.Equal("12 Harbour Road", pad.CompanyInformation.Address1)
        Assert.Equal("Suite 4", pad.CompanyInformation.Address2)
        Assert.Equal(New Date(2025, 11, 28), pad.ProgramInformation.ReleaseDate)
        Dim french As ProgramDescription = Assert.Single(pad.Descriptions.Other)
        Assert.Equal("French", french.Language)
        Assert.Equal("synchro", french.Keywords)
        Assert.Equal("Garde deux dossiers en phase", french.Description45)
    End Sub

    <Fact>
    Public Sub GetPADWritesPaddedDatesAndOtherLanguages()
        Dim text As String = NewFilledPAD().GetPAD()

        Assert.Contains("<Program_Release_Month>03</Program_Release_Month>", text)
        Assert.Contains("<Program_Release_Day>07</Program_Release_Day>", text)
        Assert.Contains("<Expire_Month>01</Expire_Month>", text)
        Assert.Contains("<Expire_Day>05</Expire_Day>", text)
        ' The \s* parts allow line breaks or indentation between elements. The match shows that
        ' the description's Language value becomes the element name wrapping its keywords and
        ' short text.
        Assert.Matches("<German>\s*<Keywords>abgleich</Keywords>\s*<Char_Desc_45>Hält zwei Ordner gleich</Char_Desc_45>", text)
        Assert.Contains("<Char_Desc_2000>Ein langer Text</Char_Desc_2000>", text)
    End Sub

    <Fact>
    Public Sub LoadFromStreamGivesTheValuesBack()
        Dim pad As New PADManager()
        ' Round trip: the stream written by one manager is read by a fresh one, so every value
        ' checked below must survive both writing and reading.
        pad.Load(NewFilledPAD().GetPADStream())

        Assert.Equal("Example Tools Ltd", pad.CompanyInformation.CompanyName)
        Assert.Equal(New Date(2026, 3, 7), pad.ProgramInformation.ReleaseDate)
        Assert.Equal(New Date(2027, 1, 5), pad.ProgramInformation.ExpireInformation.ExpireDate)
        Assert.Equal("sync", pad.Descriptions.English.Keywords)
        Dim german As ProgramDescription = Assert.Single(pad.Descriptions.Other)
        Assert.Equal("German", german.Language)
        Assert.Equal("abgleich", german.Keywords)
        Assert.Equal("Hält zwei Ordner gleich", german.Description45)
        Assert.Equal("Ein langer Text", german.Description2000)
    End Sub

    <Fact>
    Public Sub LoadFromFile()
        Dim pad As New PADManager()
        pad.Load(SamplePath)
        AssertSample(pad)

        ' A file that may only be read: root ignores the read-only mark, so another reader shares it for reading only.
        Using reader As New FileStream(SamplePath, FileMode.Open, FileAccess.Read, FileShare.Read)
            pad = New PADManager()
            ' This load happens while another handle holds the file with FileShare.Read. It passes
            ' only if Load asks for read access alone, since any request to write would be
            ' refused.
            pad.Load(SamplePath)
            AssertSample(pad)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromWebAddress()
        ' Binding to port 0 makes the system choose a free port. The port is read back and then
        ' released so HttpListener can take it.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim prefix As String = "http://127.0.0.1:" & CType(probe.LocalEndpoint, Net.IPEndPoint).Port & "/"
        probe.Stop()
        Dim listener As New Net.HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Try
            ' The server answers exactly one request with the raw bytes of sample.xml. GetContext
            ' blocks until Load's request arrives.
            Dim server = Threading.Tasks.Task.Run(
                Sub()
                    Dim context As Net.HttpListenerContext = listener.GetContext()
                    Dim data() As Byte = File.ReadAllBytes(SamplePath)
                    context.Response.OutputStream.Write(data, 0, data.Length)
                    context.Response.Close()
                End Sub)
            Dim pad As New PADManager()
            pad.Load(New Uri(prefix & "sample.xml"))
            ' Wait rethrows, wrapped in an AggregateException, any failure raised inside the
            ' server task.
            server.Wait()
            AssertSample(pad)
        Finally
            ' Stopping the listener in Finally frees the port even when Load or an assertion
            ' throws.
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub TrialExpiresAfterFifteenDays()
        Dim first As New PADManager()
        ' Opens the key under LocalMachine for writing. If the key does not exist, OpenSubKey
        ' returns Nothing and the next line throws.
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\PribeVex\PAD", True)
        Dim saved As Object = key.GetValue("CKV")
        Try
            ' The stored value is the tick count of a moment sixteen days ago, written as a
            ' decimal string. That is one day beyond the fifteen-day trial.
            key.SetValue("CKV", Date.Now.AddDays(-16).Ticks.ToString())
            ' Assert.Throws matches the exact type, so the constructor must raise System.Exception
            ' itself and not a subclass.
            Dim ex As Exception = Assert.Throws(Of Exception)(Function() New PADManager())
            Assert.Contains("license for PAD component expired", ex.Message)
        Finally
            key.SetValue("CKV", saved)
        End Try
    End Sub

    <Fact>
    Public Sub LoadOfMissingFileThrows()
        Dim pad As New PADManager()
        ' Load must raise exactly FileNotFoundException for a path that does not exist.
        Assert.Throws(Of FileNotFoundException)(Sub() pad.Load(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "missing.xml")))
    End Sub

    <Fact>
    Public Sub LanguageThatIsNoXmlNameThrows()
        Dim pad As PADManager = NewFilledPAD()
        ' Other(0) is the German entry from NewFilledPAD. A space is not allowed in an XML element
        ' name, so writing the XML must fail.
        pad.Descriptions.Other(0).Language = "Old English"
        Assert.Throws(Of Xml.XmlException)(Function() pad.GetPADXML())
    End Sub
End Class
