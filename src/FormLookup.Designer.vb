<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLookup
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.TextBoxCase = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Barcode21 = New Symbol.Barcode2.Design.Barcode2
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBoxLocation = New System.Windows.Forms.TextBox
        Me.TextBoxMerge = New System.Windows.Forms.TextBox
        Me.TextBoxNet = New System.Windows.Forms.TextBox
        Me.TextBoxDate = New System.Windows.Forms.TextBox
        Me.TextBoxStatus = New System.Windows.Forms.TextBox
        Me.LabelDate = New System.Windows.Forms.Label
        Me.LabelStatus = New System.Windows.Forms.Label
        Me.TextBoxVoid = New System.Windows.Forms.TextBox
        Me.LabelVoid = New System.Windows.Forms.Label
        Me.lblMessage = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(69, 220)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(99, 28)
        Me.ButtonReturn.TabIndex = 12
        Me.ButtonReturn.Text = "Back"
        '
        'TextBoxCase
        '
        Me.TextBoxCase.Location = New System.Drawing.Point(123, 23)
        Me.TextBoxCase.Name = "TextBoxCase"
        Me.TextBoxCase.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxCase.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 20)
        Me.Label2.Text = "Case ID"
        '
        'Barcode21
        '
        Me.Barcode21.Config.DecoderParameters.CODABAR = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODABARParams.ClsiEditing = False
        Me.Barcode21.Config.DecoderParameters.CODABARParams.NotisEditing = False
        Me.Barcode21.Config.DecoderParameters.CODABARParams.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.CODE128 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE128Params.EAN128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.ISBT128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.Other128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.CODE39 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Code32Prefix = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Concatenation = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.ConvertToCode32 = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.FullAscii = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.VerifyCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.CODE93 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE93Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.D2OF5 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.D2OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.EAN13 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.EAN8 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.EAN8Params.ConvertToEAN13 = False
        Me.Barcode21.Config.DecoderParameters.I2OF5 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.ConvertToEAN13 = False
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.VerifyCheckDigit = CType(&HFF, Symbol.Barcode2.Design.I2OF5.CheckDigitSchemes)
        Me.Barcode21.Config.DecoderParameters.KOREAN_3OF5 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.KOREAN_3OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.MSI = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.MSIParams.CheckDigitCount = CType(&HFF, Symbol.Barcode2.Design.CheckDigitCounts)
        Me.Barcode21.Config.DecoderParameters.MSIParams.CheckDigitScheme = CType(&HFF, Symbol.Barcode2.Design.CheckDigitSchemes)
        Me.Barcode21.Config.DecoderParameters.MSIParams.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.MSIParams.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.UPCA = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.UPCAParams.Preamble = CType(&HFF, Symbol.Barcode2.Design.Preambles)
        Me.Barcode21.Config.DecoderParameters.UPCAParams.ReportCheckDigit = True
        Me.Barcode21.Config.DecoderParameters.UPCE0 = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.ConvertToUPCA = False
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.Preamble = CType(&HFF, Symbol.Barcode2.Design.Preambles)
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.ReportCheckDigit = False
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimDuration = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimMode = CType(&HFF, Symbol.Barcode2.Design.AIM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimType = CType(&HFF, Symbol.Barcode2.Design.AIM_TYPE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.BeamTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.DPMMode = CType(&HFF, Symbol.Barcode2.Design.DPM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.FocusMode = CType(&HFF, Symbol.Barcode2.Design.FOCUS_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.FocusPosition = CType(&HFF, Symbol.Barcode2.Design.FOCUS_POSITION)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.IlluminationMode = CType(&HFF, Symbol.Barcode2.Design.ILLUMINATION_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.ImageCaptureTimeout = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.ImageCompressionTimeout = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.Inverse1DMode = CType(&HFF, Symbol.Barcode2.Design.INVERSE1D_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.LinearSecurityLevel = CType(&HFF, Symbol.Barcode2.Design.LINEAR_SECURITY_LEVEL)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PicklistMode = CType(&HFF, Symbol.Barcode2.Design.PICKLIST_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PointerTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PoorQuality1DMode = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFFeedback = CType(&HFF, Symbol.Barcode2.Design.VIEWFINDER_FEEDBACK)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFFeedbackTime = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFMode = CType(&HFF, Symbol.Barcode2.Design.VIEWFINDER_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Bottom = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Left = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Right = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Top = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimDuration = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimMode = CType(&HFF, Symbol.Barcode2.Design.AIM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimType = CType(&HFF, Symbol.Barcode2.Design.AIM_TYPE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BeamTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BeamWidth = CType(&HFF, Symbol.Barcode2.Design.BEAM_WIDTH)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BidirRedundancy = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.ControlScanLed = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.DBPMode = CType(&HFF, Symbol.Barcode2.Design.DBP_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.KlasseEinsEnable = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.LinearSecurityLevel = CType(&HFF, Symbol.Barcode2.Design.LINEAR_SECURITY_LEVEL)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.PointerTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.RasterHeight = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.RasterMode = CType(&HFF, Symbol.Barcode2.Design.RASTER_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.ScanLedLogicLevel = CType(&HFF, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ScanParameters.BeepFrequency = 2670
        Me.Barcode21.Config.ScanParameters.BeepTime = 200
        Me.Barcode21.Config.ScanParameters.CodeIdType = CType(&HFF, Symbol.Barcode2.Design.CodeIdTypes)
        Me.Barcode21.Config.ScanParameters.LedTime = 3000
        Me.Barcode21.Config.ScanParameters.ScanType = CType(&HFF, Symbol.Barcode2.Design.SCANTYPES)
        Me.Barcode21.Config.ScanParameters.WaveFile = ""
        Me.Barcode21.DeviceType = CType(&HFF, Symbol.Barcode2.DEVICETYPES)
        Me.Barcode21.EnableScanner = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.Text = "Location/Site"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(21, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 21)
        Me.Label3.Text = "Merge"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(21, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 21)
        Me.Label4.Text = "Net/Tare/Gross"
        '
        'TextBoxLocation
        '
        Me.TextBoxLocation.Location = New System.Drawing.Point(123, 50)
        Me.TextBoxLocation.Name = "TextBoxLocation"
        Me.TextBoxLocation.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxLocation.TabIndex = 19
        '
        'TextBoxMerge
        '
        Me.TextBoxMerge.Location = New System.Drawing.Point(123, 75)
        Me.TextBoxMerge.Name = "TextBoxMerge"
        Me.TextBoxMerge.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxMerge.TabIndex = 20
        '
        'TextBoxNet
        '
        Me.TextBoxNet.Location = New System.Drawing.Point(123, 100)
        Me.TextBoxNet.Name = "TextBoxNet"
        Me.TextBoxNet.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxNet.TabIndex = 21
        '
        'TextBoxDate
        '
        Me.TextBoxDate.Location = New System.Drawing.Point(123, 183)
        Me.TextBoxDate.Name = "TextBoxDate"
        Me.TextBoxDate.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxDate.TabIndex = 25
        Me.TextBoxDate.Visible = False
        '
        'TextBoxStatus
        '
        Me.TextBoxStatus.Location = New System.Drawing.Point(123, 127)
        Me.TextBoxStatus.Name = "TextBoxStatus"
        Me.TextBoxStatus.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxStatus.TabIndex = 24
        '
        'LabelDate
        '
        Me.LabelDate.Location = New System.Drawing.Point(21, 183)
        Me.LabelDate.Name = "LabelDate"
        Me.LabelDate.Size = New System.Drawing.Size(92, 21)
        Me.LabelDate.Text = "Date"
        Me.LabelDate.Visible = False
        '
        'LabelStatus
        '
        Me.LabelStatus.Location = New System.Drawing.Point(21, 127)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(83, 21)
        Me.LabelStatus.Text = "Status"
        '
        'TextBoxVoid
        '
        Me.TextBoxVoid.Location = New System.Drawing.Point(123, 155)
        Me.TextBoxVoid.Name = "TextBoxVoid"
        Me.TextBoxVoid.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxVoid.TabIndex = 33
        Me.TextBoxVoid.Visible = False
        '
        'LabelVoid
        '
        Me.LabelVoid.Location = New System.Drawing.Point(21, 155)
        Me.LabelVoid.Name = "LabelVoid"
        Me.LabelVoid.Size = New System.Drawing.Size(92, 21)
        Me.LabelVoid.Text = "Void"
        Me.LabelVoid.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(0, 2)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(240, 18)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormLookup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.TextBoxVoid)
        Me.Controls.Add(Me.LabelVoid)
        Me.Controls.Add(Me.TextBoxDate)
        Me.Controls.Add(Me.TextBoxStatus)
        Me.Controls.Add(Me.LabelDate)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.TextBoxNet)
        Me.Controls.Add(Me.TextBoxMerge)
        Me.Controls.Add(Me.TextBoxLocation)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.TextBoxCase)
        Me.Controls.Add(Me.Label2)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormLookup"
        Me.Text = " Lookup"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents TextBoxCase As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Barcode21 As Symbol.Barcode2.Design.Barcode2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxLocation As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMerge As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNet As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxDate As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents LabelDate As System.Windows.Forms.Label
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents TextBoxVoid As System.Windows.Forms.TextBox
    Friend WithEvents LabelVoid As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
End Class
