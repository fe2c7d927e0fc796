'Stand-in for the MCP2200 USB-to-serial bridge's vendor library (SimpleIO), which no registry serves:
'only the members the utility calls. An attached MCP2200 is one whose record under the USB enumeration
'key of the registry (VID_vvvv&PID_pppp\<instance>\Device Parameters, value PortName) names a port that
'SerialPort.GetPortNames lists as present; the CT424 stand-in (stubs/CT424Device) leaves such a record.
Imports System.IO.Ports
Imports Microsoft.Win32

Public Class SimpleIOClass

    Private Shared vendorID As UInteger
    Private Shared productID As UInteger

    Public Shared Function InitMCP2200(ByVal VID As UInteger, ByVal PID As UInteger) As Boolean
        vendorID = VID
        productID = PID
        Return True
    End Function

    Public Shared Function IsConnected() As Boolean
        Return GetNoOfDevices() > 0
    End Function

    Public Shared Function GetNoOfDevices() As Integer
        Dim present As String() = SerialPort.GetPortNames()
        Dim count As Integer = 0
        Dim usb As RegistryKey = Registry.LocalMachine.OpenSubKey(String.Format("SYSTEM\CurrentControlSet\Enum\USB\VID_{0:X4}&PID_{1:X4}", vendorID, productID))
        If usb Is Nothing Then Return 0
        For Each instance As String In usb.GetSubKeyNames()
            Dim parameters As RegistryKey = usb.OpenSubKey(instance & "\Device Parameters")
            If parameters IsNot Nothing AndAlso Array.IndexOf(present, parameters.GetValue("PortName")) >= 0 Then count += 1
        Next
        Return count
    End Function

End Class
