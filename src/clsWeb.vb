''' <summary>
''' Gets a serial string from this unit's permanent serial number or from attached devices' IDs, and
''' passes it through HandleSerialNumber, which keeps only the characters after the first 38, in
''' upper case.
''' </summary>
Module clsWeb

    Public Function GetMACAddress(Optional ByVal IsCradled As Boolean = False) As String
        If Not IsCradled Then
            Return HandleSerialNumber(Symbol.StandardForms.SystemSettings.PermanentDeviceSerialNumber)
        Else
            Dim devices() As Symbol.Windows.DeviceInfo = Symbol.Windows.DeviceInfo.GetAllAttachedDevices()

            ' Initialize local variables.
            Dim info As String = ""
            Dim devInfo As Symbol.Windows.DeviceInfo

            ' Take the serial number of the attached devices.
            If devices.GetUpperBound(0) >= 0 Then

                For Each devInfo In devices
                    ' Each pass overwrites info, so the last attached device wins; with no devices
                    ' the empty string is returned.
                    info = HandleSerialNumber(devInfo.DeviceId)
                Next
            End If

            Return info
        End If

    End Function

    Function HandleSerialNumber(ByVal StrSerial As String) As String

        Dim Start As Integer
        Dim ResultStr As String = ""
        Dim Length As Integer
        Dim I As Integer

        ' A 42-character input gives Length 4, which copies indices 38 to 41. Input of 38
        ' characters or fewer makes Length zero or negative, so the loop is skipped and the result
        ' is empty.
        Length = (StrSerial.Length - 38)

        Start = 38

        For I = 1 To Length

            ResultStr = ResultStr & StrSerial.Chars(Start)
            Start = Start + 1

        Next

        Return ResultStr.ToUpper()

    End Function
End Module
