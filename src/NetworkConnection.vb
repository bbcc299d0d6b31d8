Imports System.ComponentModel
Imports System.Runtime.InteropServices

''' <summary>
''' Connects to a network share on construction and disconnects it on Dispose, so it can be used in
''' a Using block.
''' </summary>
Public Class NetworkConnection
    Implements IDisposable

    Private _networkName As String

    ' Struct untuk menampung data network connection
    <StructLayout(LayoutKind.Sequential)>
    Public Structure NetResource
        ''' <summary>
        ''' Field order must match the Win32 NETRESOURCE layout for sequential marshalling.
        ''' </summary>
        Public dwScope As Integer
        Public dwType As Integer
        Public dwDisplayType As Integer
        Public dwUsage As Integer
        Public lpLocalName As String
        Public lpRemoteName As String
        Public lpComment As String
        Public lpProvider As String
    End Structure

    ' Fungsi API untuk menambahkan koneksi jaringan
    <DllImport("mpr.dll")>
    Private Shared Function WNetAddConnection2(ByRef netResource As NetResource, ByVal password As String, ByVal username As String, ByVal flags As Integer) As Integer
    End Function

    ' Fungsi API untuk membatalkan koneksi jaringan
    <DllImport("mpr.dll")>
    Private Shared Function WNetCancelConnection2(ByVal name As String, ByVal flags As Integer, ByVal force As Boolean) As Integer
    End Function

    ' Constructor untuk membuat koneksi jaringan dengan data kredensial
    Public Sub New(ByVal networkName As String, ByVal credentials As NetworkCredential)
        Me._networkName = networkName

        ' With no local name set, no drive letter is mapped, and the share is reached by its
        ' remote path.
        Dim netRes As New NetResource() With {
            .dwType = 1, ' RESOURCETYPE_DISK
            .lpRemoteName = networkName
        }

        ' A flags value of 0 means the connection is not remembered for later logons.
        Dim result = WNetAddConnection2(netRes, credentials.Password, credentials.UserName, 0)

        If result <> 0 Then
            Throw New Win32Exception(result)
        End If
    End Sub

    ' Mengimplementasikan Dispose agar koneksi jaringan ditutup ketika objek dihapus
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Force is True, so it disconnects even while files on the share are open.
        WNetCancelConnection2(Me._networkName, 0, True)
    End Sub
End Class
