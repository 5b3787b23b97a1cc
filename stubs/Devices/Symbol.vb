' Stand-in for the Symbol scanner (Symbol.Barcode2 and the Symbol device classes), a device this
' machine has not. The designers' settings are kept as plain properties. While a scanner is enabled,
' each line on the program's standard input is one scan of that text, raised as OnScan on the
' thread that enabled it (the form's UI thread).
Imports System.ComponentModel
Imports System.Threading

Namespace Symbol.Barcode2

    ''' <summary>
    ''' Scans are lines of standard input. One shared background thread reads them, picks the
    ''' scanner that was enabled last, and posts OnScan through the SynchronizationContext that was
    ''' captured when that scanner was enabled. Raise drops the scan if the scanner was disabled in
    ''' the meantime. Config holds the designer settings as plain fields that nothing here reads,
    ''' so, unlike on a device, they change nothing.
    ''' </summary>
    Public Enum Results
        SUCCESS
        FAILURE
    End Enum

    Public Enum DEVICETYPES
        FIRSTAVAILABLE = 255
    End Enum

    Public Class ScanData
        Public ReadOnly Text As String
        Public ReadOnly Result As Results

        Public Sub New(ByVal text As String, ByVal result As Results)
            Me.Text = text
            Me.Result = result
        End Sub
    End Class

    Public Class ScanDataCollection
        Inherits List(Of ScanData)

        Public Function GetFirst() As ScanData
            Return Me(0)
        End Function
    End Class

End Namespace

Namespace Symbol.Barcode2.Design

    Public Enum DisabledEnabled
        Disabled
        Enabled
        [Default] = 255
    End Enum
    Public Enum CheckDigitCounts
        [Default] = 255
    End Enum
    Public Enum CheckDigitSchemes
        [Default] = 255
    End Enum
    Public Enum Preambles
        [Default] = 255
    End Enum
    Public Enum AIM_MODE
        [Default] = 255
    End Enum
    Public Enum AIM_TYPE
        [Default] = 255
    End Enum
    Public Enum DPM_MODE
        [Default] = 255
    End Enum
    Public Enum FOCUS_MODE
        [Default] = 255
    End Enum
    Public Enum FOCUS_POSITION
        [Default] = 255
    End Enum
    Public Enum ILLUMINATION_MODE
        [Default] = 255
    End Enum
    Public Enum INVERSE1D_MODE
        [Default] = 255
    End Enum
    Public Enum LINEAR_SECURITY_LEVEL
        [Default] = 255
    End Enum
    Public Enum PICKLIST_MODE
        [Default] = 255
    End Enum
    Public Enum VIEWFINDER_FEEDBACK
        [Default] = 255
    End Enum
    Public Enum VIEWFINDER_MODE
        [Default] = 255
    End Enum
    Public Enum BEAM_WIDTH
        [Default] = 255
    End Enum
    Public Enum DBP_MODE
        [Default] = 255
    End Enum
    Public Enum RASTER_MODE
        [Default] = 255
    End Enum
    Public Enum CodeIdTypes
        [Default] = 255
    End Enum
    Public Enum SCANTYPES
        [Default] = 255
    End Enum

    Namespace I2OF5
        Public Enum CheckDigitSchemes
            [Default] = 255
        End Enum
    End Namespace

    Public Class CODABARParams
        Public ClsiEditing, NotisEditing, Redundancy As Boolean
    End Class
    Public Class CODE128Params
        Public EAN128, ISBT128, Other128, Redundancy As Boolean
    End Class
    Public Class CODE39Params
        Public Code32Prefix, Concatenation, ConvertToCode32, FullAscii, Redundancy, ReportCheckDigit, VerifyCheckDigit As Boolean
    End Class
    Public Class RedundancyParams
        Public Redundancy As Boolean
    End Class
    Public Class EAN8Params
        Public ConvertToEAN13 As Boolean
    End Class
    Public Class I2OF5Params
        Public ConvertToEAN13, Redundancy, ReportCheckDigit As Boolean
        Public VerifyCheckDigit As I2OF5.CheckDigitSchemes
    End Class
    Public Class MSIParams
        Public CheckDigitCount As CheckDigitCounts
        Public CheckDigitScheme As CheckDigitSchemes
        Public Redundancy, ReportCheckDigit As Boolean
    End Class
    Public Class UPCParams
        Public Preamble As Preambles
        Public ConvertToUPCA, ReportCheckDigit As Boolean
    End Class

    Public Class DecoderParameters
        Public CODABAR, CODE128, CODE39, CODE93, D2OF5, EAN13, EAN8, I2OF5, KOREAN_3OF5, MSI, UPCA, UPCE0 As DisabledEnabled
        Public ReadOnly CODABARParams As New CODABARParams
        Public ReadOnly CODE128Params As New CODE128Params
        Public ReadOnly CODE39Params As New CODE39Params
        Public ReadOnly CODE93Params As New RedundancyParams
        Public ReadOnly D2OF5Params As New RedundancyParams
        Public ReadOnly EAN8Params As New EAN8Params
        Public ReadOnly I2OF5Params As New I2OF5Params
        Public ReadOnly KOREAN_3OF5Params As New RedundancyParams
        Public ReadOnly MSIParams As New MSIParams
        Public ReadOnly UPCAParams As New UPCParams
        Public ReadOnly UPCE0Params As New UPCParams
    End Class

    Public Class VFPosition
        Public Bottom, Left, Right, Top As Integer
    End Class

    Public Class ImagerSpecific
        Public AimDuration, BeamTimer, ImageCaptureTimeout, ImageCompressionTimeout, PointerTimer, VFFeedbackTime As Integer
        Public AimMode As AIM_MODE
        Public AimType As AIM_TYPE
        Public DPMMode As DPM_MODE
        Public FocusMode As FOCUS_MODE
        Public FocusPosition As FOCUS_POSITION
        Public IlluminationMode As ILLUMINATION_MODE
        Public Inverse1DMode As INVERSE1D_MODE
        Public LinearSecurityLevel As LINEAR_SECURITY_LEVEL
        Public PicklistMode As PICKLIST_MODE
        Public PoorQuality1DMode As DisabledEnabled
        Public VFFeedback As VIEWFINDER_FEEDBACK
        Public VFMode As VIEWFINDER_MODE
        Public ReadOnly VFPosition As New VFPosition
    End Class

    Public Class LaserSpecific
        Public AimDuration, BeamTimer, PointerTimer, RasterHeight As Integer
        Public AimMode As AIM_MODE
        Public AimType As AIM_TYPE
        Public BeamWidth As BEAM_WIDTH
        Public BidirRedundancy, ControlScanLed, KlasseEinsEnable, ScanLedLogicLevel As DisabledEnabled
        Public DBPMode As DBP_MODE
        Public LinearSecurityLevel As LINEAR_SECURITY_LEVEL
        Public RasterMode As RASTER_MODE
    End Class

    Public Class ReaderSpecific
        Public ReadOnly ImagerSpecific As New ImagerSpecific
        Public ReadOnly LaserSpecific As New LaserSpecific
    End Class

    Public Class ReaderParameters
        Public ReadOnly ReaderSpecific As New ReaderSpecific
    End Class

    Public Class ScanParameters
        Public BeepFrequency, BeepTime, LedTime As Integer
        Public CodeIdType As CodeIdTypes
        Public ScanType As SCANTYPES
        Public WaveFile As String = ""
    End Class

    Public Class Config
        Public ReadOnly DecoderParameters As New DecoderParameters
        Public ReadOnly ReaderParameters As New ReaderParameters
        Public ReadOnly ScanParameters As New ScanParameters
    End Class

    Public Delegate Sub OnScanEventHandler(ByVal scanDataCollection As ScanDataCollection)

    Public Class Barcode2
        Inherits Component

        Private Shared ReadOnly Enabled As New List(Of Barcode2)
        Private Shared Reader As Thread
        Private _Context As SynchronizationContext

        Public ReadOnly Config As New Config
        Public DeviceType As DEVICETYPES
        Public Event OnScan As OnScanEventHandler

        Public Property EnableScanner() As Boolean
            Get
                SyncLock Enabled
                    Return Enabled.Contains(Me)
                End SyncLock
            End Get
            Set(ByVal value As Boolean)
                SyncLock Enabled
                    Enabled.Remove(Me)
                    If value Then
                        ' With no context on the enabling thread, a plain SynchronizationContext
                        ' posts to the thread pool, so OnScan then arrives off that thread.
                        _Context = If(SynchronizationContext.Current, New SynchronizationContext)
                        Enabled.Add(Me)
                        If Reader Is Nothing Then
                            Reader = New Thread(AddressOf ReadScans)
                            Reader.IsBackground = True
                            Reader.Start()
                        End If
                    End If
                End SyncLock
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            EnableScanner = False
            MyBase.Dispose(disposing)
        End Sub

        ' Each line read goes to the scanner enabled last, the one on the form in front.
        Private Shared Sub ReadScans()
            ' Once standard input ends, this thread exits but Reader stays set, so a later enable
            ' starts no new reader and no more scans arrive.
            Dim line As String = Console.In.ReadLine()
            Do While line IsNot Nothing
                Dim target As Barcode2 = Nothing
                SyncLock Enabled
                    If Enabled.Count > 0 Then target = Enabled(Enabled.Count - 1)
                End SyncLock
                If target IsNot Nothing Then
                    Dim scan As New ScanDataCollection
                    scan.Add(New ScanData(line.Trim(), Results.SUCCESS))
                    target._Context.Post(Sub(state) target.Raise(scan), Nothing)
                End If
                line = Console.In.ReadLine()
            Loop
        End Sub

        Private Sub Raise(ByVal scan As ScanDataCollection)
            If EnableScanner Then RaiseEvent OnScan(scan)
        End Sub
    End Class
End Namespace

Namespace Symbol.StandardForms
    Public Class SystemSettings
        ' No device: its permanent serial number is empty.
        Public Shared ReadOnly Property PermanentDeviceSerialNumber() As String
            Get
                Return ""
            End Get
        End Property
    End Class
End Namespace

Namespace Symbol.Windows
    Public Class DeviceInfo
        Public ReadOnly DeviceId As String = ""

        ' No device: nothing is attached.
        Public Shared Function GetAllAttachedDevices() As DeviceInfo()
            Return New DeviceInfo() {}
        End Function
    End Class
End Namespace
