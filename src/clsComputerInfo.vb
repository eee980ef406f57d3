Imports System.IO
Imports System.Management
Imports System.Net.NetworkInformation

''' <summary>
''' Reads the ids of this computer that make Login's machine code. Each id is read through WMI on Windows,
''' or from the system's files where WMI is not there; an id that can't be read is "".
''' </summary>
Public Class clsComputerInfo

    Public Function GetMACAddress() As String
        For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces()
            If nic.NetworkInterfaceType <> NetworkInterfaceType.Loopback Then
                Dim mac As String = nic.GetPhysicalAddress().ToString()
                If mac <> "" Then Return mac
            End If
        Next
        Return ""
    End Function

    Public Function GetMotherBoardID() As String
        Return ReadWmi("SELECT SerialNumber FROM Win32_BaseBoard", "SerialNumber", "/sys/class/dmi/id/board_serial")
    End Function

    Public Function GetProcessorId() As String
        Return ReadWmi("SELECT ProcessorId FROM Win32_Processor", "ProcessorId", "/sys/class/dmi/id/product_uuid")
    End Function

    Public Function GetVolumeSerial(drive As String) As String
        Return ReadWmi("SELECT VolumeSerialNumber FROM Win32_LogicalDisk WHERE DeviceID='" & drive & ":'", "VolumeSerialNumber", "/etc/machine-id")
    End Function

    Private Function ReadWmi(query As String, field As String, systemFile As String) As String
        Try
            Using searcher As New ManagementObjectSearcher(query)
                For Each mo As ManagementObject In searcher.Get()
                    Return Convert.ToString(mo(field))
                Next
            End Using
        Catch ex As Exception
            Try
                If File.Exists(systemFile) Then Return File.ReadAllText(systemFile).Trim()
            Catch
            End Try
        End Try
        Return ""
    End Function
End Class

Public Module ComputerInfoHash
    ''' <summary>The MD5 of a text as hex, 16 or 32 characters long.</summary>
    Public Function StrToMd5(str As String, code As Integer) As String
        Return New Get_OrderInfo_fromIXREZO().MD5(str, code)
    End Function
End Module
