Imports LanviNor

''' <summary>
''' mdlDalmevel's stored settings and the portal address, and the SOAP client they feed.
''' </summary>
Public Class SettingsTests
    Implements IDisposable

    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree(GetRegistryPath(), False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Registry.CurrentUser.DeleteSubKeyTree(GetRegistryPath(), False)
    End Sub

    <Theory>
    <InlineData("127.0.0.1:8080", "http://127.0.0.1:8080/services/v1_1/DalmevelPortalUserService/")>
    <InlineData(" https://portal.example.com/ ", "https://portal.example.com/services/v1_1/DalmevelPortalUserService/")>
    <InlineData("http://portal.example.com/custom/path", "http://portal.example.com/custom/path")>
    Public Sub GetServerURL_completes_the_typed_address(typed As String, expected As String)
        Assert.Equal(expected, GetServerURL(typed))
    End Sub

    <Fact>
    Public Sub GetServerURL_of_Nothing_uses_the_stored_server()
        Registry.CurrentUser.CreateSubKey(GetRegistryPath()).SetValue("Server", "portal.example.com:81")
        ' Passing Nothing makes GetServerURL read the stored Server value and complete it the same
        ' way.
        Assert.Equal("http://portal.example.com:81/services/v1_1/DalmevelPortalUserService/", GetServerURL(Nothing))
    End Sub

    <Fact>
    Public Sub Credentials_are_stored_encrypted_and_read_back()
        Dim crypt As New CryptoProvider()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(GetRegistryPath())
            key.SetValue("userName", crypt.EncryptStringUTF8("jörg"))
            key.SetValue("userPass", crypt.EncryptStringUTF8("s3cret"))
            ' The encrypted value must not show the plain text.
            Assert.DoesNotContain("s3cret", CStr(key.GetValue("userPass")))
        End Using
        ' The non-ASCII name must survive the UTF-8 round trip.
        Assert.Equal("jörg", GetUserID())
        Assert.Equal("s3cret", GetPassword())
    End Sub

    <Fact>
    Public Sub Empty_entries_read_as_empty()
        Registry.CurrentUser.CreateSubKey(GetRegistryPath()).SetValue("proxyUserID", "")
        ' Both the empty stored user and the password that was never stored read back as an empty
        ' string.
        Assert.Equal("", GetProxyUserID())
        Assert.Equal("", GetProxyPassword())
    End Sub

    <Fact>
    Public Sub The_SOAP_proxy_is_constructed()
        Dim service As New LanviNor.NewDalmevelWebReference.DalmevelPortalUserService()
        Assert.EndsWith("/services/v1_1/DalmevelPortalUserService/", service.Url)
    End Sub

    <Fact>
    Public Sub Addtrace_appends_to_the_trace_file()
        Dim marker As String = Guid.NewGuid().ToString()
        ' A fresh GUID makes the marker unique, so finding it shows that this call wrote it.
        Addtrace(marker)
        Assert.Contains(marker, IO.File.ReadAllText(TraceFile))
    End Sub
End Class
