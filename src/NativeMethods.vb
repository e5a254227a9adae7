Imports System.Runtime.InteropServices
Imports System.Text

''' <summary>
''' Calls into kernel32. Windows only: elsewhere the call fails with DllNotFoundException.
''' </summary>
Friend NotInheritable Class NativeMethods

    Private Sub New()
    End Sub

    <DllImport("kernel32.dll", CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function GetVolumeInformation(ByVal rootPathName As String, _
                                                 ByVal volumeNameBuffer As StringBuilder, _
                                                 ByVal volumeNameSize As Integer, _
                                                 ByRef volumeSerialNumber As UInteger, _
                                                 ByRef maximumComponentLength As UInteger, _
                                                 ByRef fileSystemFlags As UInteger, _
                                                 ByVal fileSystemNameBuffer As StringBuilder, _
                                                 ByVal fileSystemNameSize As Integer) As Boolean
    End Function

    ''' <summary>
    ''' The serial number of the volume of drive ("C:" or "C:\") as eight hex digits. Throws
    ''' Win32Exception when Windows can't read it.
    ''' </summary>
    Friend Shared Function GetVolumeSerialNumber(ByVal drive As String) As String
        Dim serialNumber, maximumComponentLength, fileSystemFlags As UInteger
        If Not drive.EndsWith("\") Then drive &= "\"
        If Not GetVolumeInformation(drive, Nothing, 0, serialNumber, maximumComponentLength, fileSystemFlags, Nothing, 0) Then
            Throw New System.ComponentModel.Win32Exception(Marshal.GetLastWin32Error())
        End If
        Return serialNumber.ToString("X8")
    End Function

End Class
