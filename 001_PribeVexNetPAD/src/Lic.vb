' Enforces a trial period: it stores a timestamp in the local machine registry on first run and
' throws once more than a set number of days have passed since then. CheckLic creates the entry
' whenever IsComponentInRegistry reports it absent, and only then reads it through
' GetComponentLicValue, so that read never meets a missing key.
Imports Microsoft.Win32
Friend Class Lic

    Private Shared _licComponent As String = "PAD"
    Private Shared _licExpireDays As Integer = 15
    Public Shared Sub CheckLic()
        If Not IsComponentInRegistry(_licComponent) Then
            CreateComponentInRegistry(_licComponent)
        End If
        Dim lastV As New Date(GetComponentLicValue(_licComponent))

        'Check days.
        Dim diff As Double = ((Date.Now.Ticks - lastV.Ticks) / 10000000) / 60 / 60 / 24
        If diff > _licExpireDays Then
            Throw New Exception("Your license for " & _licComponent & " component expired. Please contact PribeVex and buy non trial version.")
        End If
    End Sub

    Private Shared Sub CreateComponentInRegistry(ByVal name As String)
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("PribeVex", True)
        If key Is Nothing Then
            key = Registry.LocalMachine.OpenSubKey("Software", True)
            key = key.CreateSubKey("PribeVex")
        End If

        key = key.OpenSubKey(name, True)
        If key Is Nothing Then
            key = Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("PribeVex", True)
            key = key.CreateSubKey(name)
        End If
        ' The current tick count is stored as text, and GetComponentLicValue parses it back into a
        ' Long.
        key.SetValue("CKV", Date.Now.Ticks.ToString)
    End Sub

    Private Shared Function GetComponentLicValue(ByVal name As String) As Long
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("PribeVex").OpenSubKey(name)

        Return Long.Parse(CType(key.GetValue("CKV"), String))
    End Function

    Public Shared Function IsComponentInRegistry(ByVal name As String) As Boolean
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey("Software").OpenSubKey("PribeVex")
        If key Is Nothing Then
            Return False
        End If

        key = key.OpenSubKey(name)
        If key Is Nothing Then
            Return False
        End If
        If key.GetValue("CKV") Is Nothing Then
            Return False
        End If
        Return True
    End Function
End Class
