''' <summary>
''' Holds one device's network and hardware details as public strings, and ToString joins all twelve
''' with semicolons in a fixed order, device IP first and process status last. A field left as
''' Nothing becomes an empty column, while a field that contains a semicolon shifts every later
''' column when the line is split.
''' </summary>
Public Class PhoneInfo
    Public device_IP As String
    Public neighbor_IP As String
    Public neighbor_DeviceID As String
    Public neighbor_Port As String

    Public neighbor_Port_Info As String
    Public Hardware_Revision As String
    Public Serial_Number As String
    Public Model_Number As String
    Public Version As String
    Public MAC_Address As String
    Public Load_Image As String
    Public process_status As String


    Public Overrides Function ToString() As String
        Dim Sep As String = ";"
        ToString = Me.device_IP + Sep _
        + Me.neighbor_IP + Sep _
        + Me.neighbor_DeviceID + Sep _
        + Me.neighbor_Port + Sep _
        + Me.neighbor_Port_Info + Sep _
        + Me.Hardware_Revision + Sep _
        + Me.Serial_Number + Sep _
        + Me.Model_Number + Sep _
        + Me.Version + Sep _
        + Me.MAC_Address + Sep _
        + Me.Load_Image + Sep _
        + Me.process_status
    End Function
End Class
