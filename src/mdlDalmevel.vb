Imports Microsoft.Win32

''' <summary>
''' Helpers shared by the forms and wrappers: the trace file, the add-in's registry key and the
''' settings stored there.
''' </summary>
Public Module mdlDalmevel

    Private ReadOnly traceLock As New Object

    ''' <summary>
    ''' Every trace line goes to this one file, under the user's local application data folder.
    ''' </summary>
    Public ReadOnly TraceFile As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "LanviNor", "trace.log")

    Public Sub Addtrace(ByVal message As String)
        Try
            SyncLock traceLock
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(TraceFile))
                IO.File.AppendAllText(TraceFile, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & message & Environment.NewLine)
            End SyncLock
        Catch
            ' Tracing must never stop the add-in.
        End Try
    End Sub

    Public Function GetRegistryPath() As String
        Return "Software\LanviNor\Dalmevel Extension for Microsoft Outlook"
    End Function

    ''' <summary>
    ''' The key is left open: callers may hold it open around this call, and under Mono closing one
    ''' handle of a key closes them all.
    ''' </summary>
    Private Function GetSetting(ByVal name As String) As String
        Return CStr(Registry.CurrentUser.CreateSubKey(GetRegistryPath()).GetValue(name, ""))
    End Function

    ''' <summary>
    ''' Credentials are stored encrypted; an empty entry means unset.
    ''' </summary>
    Private Function GetEncryptedSetting(ByVal name As String) As String
        Dim value As String = GetSetting(name)
        If value = "" Then Return ""
        Return New CryptoProvider().DecryptStringUTF8(value)
    End Function

    Public Function GetUserID() As String
        Return GetEncryptedSetting("userName")
    End Function

    Public Function GetPassword() As String
        Return GetEncryptedSetting("userPass")
    End Function

    Public Function GetProxyUserID() As String
        Return GetEncryptedSetting("proxyUserID")
    End Function

    Public Function GetProxyPassword() As String
        Return GetEncryptedSetting("proxyPassword")
    End Function

    ''' <summary>
    ''' The portal address as the user typed it.
    ''' </summary>
    Public Function GetServerAddress() As String
        Return GetSetting("Server")
    End Function

    ''' <summary>
    ''' The SOAP address of the portal for a typed address (Nothing: the stored one). The scheme
    ''' and the service path of the default address are added where they are missing.
    ''' </summary>
    Public Function GetServerURL(ByVal address As String) As String
        Dim defaultURL As New Uri(My.Settings.LanviNor_NewDalmevelWebReference_DalmevelPortalUserService)
        If address Is Nothing Then address = GetServerAddress()
        address = address.Trim()
        If address = "" Then Return defaultURL.ToString()
        If Not address.Contains("://") Then address = defaultURL.Scheme & "://" & address
        If New Uri(address).AbsolutePath = "/" Then address = address.TrimEnd("/"c) & defaultURL.AbsolutePath
        Return address
    End Function

    ''' <summary>
    ''' Puts the product title and version into the designer placeholders of the form and all its
    ''' controls.
    ''' </summary>
    Public Sub FixFormLabelTexts(ByVal form As Control)
        form.Text = form.Text.Replace("[ProductTitle]", My.Application.Info.Title).Replace("[ProductVersion]", My.Application.Info.Version.ToString())
        For Each child As Control In form.Controls
            FixFormLabelTexts(child)
        Next
    End Sub

End Module
