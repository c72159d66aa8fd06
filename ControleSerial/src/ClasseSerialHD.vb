Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility

''' <summary>
''' Reads a drive's volume serial number through the Win32 GetVolumeInformationA call, in a class
''' registered under a COM ProgId, giving the key generator its hardware value.
''' </summary>
<System.Runtime.InteropServices.ProgId("ClasseSerialHD.ClassHD")> Public Class ClasseSerialHD
    
    Private Declare Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer

    Function DriveSerial(ByVal Drive As String) As Integer
        Dim dwSerial, dwMax, dwFlags As Integer
        Dim FileSysName As New VB6.FixedLengthString(256)
        Dim VolName As New VB6.FixedLengthString(256)
        ' The API's return value is ignored, so if the call fails dwSerial stays 0; the name
        ' buffers are filled but never used.
        GetVolumeInformation(Drive, VolName.Value, 256, dwSerial, dwMax, dwFlags, FileSysName.Value, 256)
        DriveSerial = dwSerial
    End Function
End Class
