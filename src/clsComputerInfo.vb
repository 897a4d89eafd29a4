Imports System.Net.NetworkInformation
Imports System.Runtime.InteropServices

''' <summary>
''' Identifies this computer: the MAC address of its first working network adapter, or else the
''' serial number of a drive's volume.
''' </summary>
Public Class clsComputerInfo

    Private Declare Auto Function GetVolumeInformation Lib "kernel32" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As System.Text.StringBuilder, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As UInteger, ByRef lpMaximumComponentLength As UInteger, ByRef lpFileSystemFlags As UInteger, ByVal lpFileSystemNameBuffer As System.Text.StringBuilder, ByVal nFileSystemNameSize As Integer) As Boolean

    ''' <summary>Returns "" when no adapter other than loopback is up.</summary>
    Public Function GetMACAddress() As String
        For Each adaptador As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If adaptador.NetworkInterfaceType <> NetworkInterfaceType.Loopback AndAlso adaptador.OperationalStatus = OperationalStatus.Up Then
                Dim mac As String = adaptador.GetPhysicalAddress().ToString()
                If mac <> String.Empty Then Return mac
            End If
        Next
        Return String.Empty
    End Function

    ''' <summary>Serial number of the volume on the given drive letter, in hex; "" when unknown.</summary>
    Public Function GetVolumeSerial(ByVal drive As String) As String
        Dim serial As UInteger = 0
        Try
            If GetVolumeInformation(drive & ":\", Nothing, 0, serial, 0, 0, Nothing, 0) Then Return serial.ToString("X8")
        Catch ex As Exception
        End Try
        Return String.Empty
    End Function

End Class
