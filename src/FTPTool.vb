' Declares ANSI entry points of the Windows wininet library for FTP downloads, along with their
' option constants. The calls are meant to run in order. InternetOpen returns a session handle.
' InternetConnect with INTERNET_SERVICE_FTP turns it into an FTP connection handle. FtpGetFile
' copies a remote file to a local path over that connection. InternetCloseHandle then releases
' each handle. Every declaration is private to the class.
Option Explicit On

Public Class FTPTool

    Private Declare Function InternetOpen Lib "wininet.dll" _
        Alias "InternetOpenA" _
        (ByVal sAgent As String, _
         ByVal lAccessType As Long, _
         ByVal sProxyName As String, _
         ByVal sProxyBypass As String, _
         ByVal lFlags As Long) As Long
    ''' <summary>
    ''' Access types for InternetOpen: PRECONFIG uses the system's configured settings, DIRECT
    ''' bypasses any proxy, and PROXY uses the proxy named in sProxyName.
    ''' </summary>
    Private Const INTERNET_OPEN_TYPE_PRECONFIG As Long = 0
    Private Const INTERNET_OPEN_TYPE_DIRECT As Long = 1
    Private Const INTERNET_OPEN_TYPE_PROXY As Long = 3
    Private Declare Function InternetConnect Lib "wininet.dll" _
        Alias "InternetConnectA" _
            (ByVal hInternetSession As Long, _
             ByVal sServerName As String, _
             ByVal nServerPort As Integer, _
             ByVal sUsername As String, _
             ByVal sPassword As String, _
             ByVal lService As Long, _
             ByVal lFlags As Long, _
             ByVal lContext As Long) As Long
    Private Const INTERNET_SERVICE_FTP As Long = 1

    ''' <summary>
    ''' Returns True when the download succeeds; with fFailIfExists True, an existing local file is
    ''' left alone and the call fails.
    ''' </summary>
    Private Declare Function FtpGetFile Lib "wininet.dll" _
        Alias "FtpGetFileA" _
            (ByVal hFtpSession As Long, _
             ByVal lpszRemoteFile As String, _
             ByVal lpszLocalFile As String, _
             ByVal fFailIfExists As Boolean, _
             ByVal dwFlagsAndAttributes As Long, _
             ByVal dwFlags As Long, _
             ByVal dwContext As Long) As Boolean
    ''' <summary>
    ''' BINARY copies bytes unchanged, while ASCII lets line endings be converted during transfer.
    ''' </summary>
    Private Const FTP_TRANSFER_TYPE_BINARY As Long = &H2
    Private Const FTP_TRANSFER_TYPE_ASCII As Long = &H1

    Private Declare Function InternetCloseHandle Lib "wininet.dll" _
                                                 (ByVal hInet As Long) As Integer

End Class
