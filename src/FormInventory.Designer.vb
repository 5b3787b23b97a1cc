<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormInventory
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.TextBoxCase = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBoxLocation = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Barcode21 = New Symbol.Barcode2.Design.Barcode2()
        Me.ButtonProcess = New System.Windows.Forms.Button()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(60, 206)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(120, 46)
        Me.ButtonReturn.TabIndex = 9
        Me.ButtonReturn.Text = "Back"
        '
        'TextBoxCase
        '
        Me.TextBoxCase.Location = New System.Drawing.Point(102, 66)
        Me.TextBoxCase.Name = "TextBoxCase"
        Me.TextBoxCase.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxCase.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 20)
        Me.Label2.Text = "Case ID"
        '
        'ComboBoxLocation
        '
        Me.ComboBoxLocation.Location = New System.Drawing.Point(102, 22)
        Me.ComboBoxLocation.Name = "ComboBoxLocation"
        Me.ComboBoxLocation.Size = New System.Drawing.Size(120, 22)
        Me.ComboBoxLocation.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 16)
        Me.Label1.Text = "Location"
        '
        'Barcode21
        '
        Me.Barcode21.Config.DecoderParameters.CODABAR = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODABARParams.ClsiEditing = False
        Me.Barcode21.Config.DecoderParameters.CODABARParams.NotisEditing = False
        Me.Barcode21.Config.DecoderParameters.CODABARParams.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.CODE128 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE128Params.EAN128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.ISBT128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.Other128 = True
        Me.Barcode21.Config.DecoderParameters.CODE128Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.CODE39 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Code32Prefix = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Concatenation = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.ConvertToCode32 = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.FullAscii = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.CODE39Params.VerifyCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.CODE93 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.CODE93Params.Redundancy = False
        Me.Barcode21.Config.DecoderParameters.D2OF5 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.D2OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.EAN13 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.EAN8 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.EAN8Params.ConvertToEAN13 = False
        Me.Barcode21.Config.DecoderParameters.I2OF5 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.ConvertToEAN13 = False
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.I2OF5Params.VerifyCheckDigit = CType(255, Symbol.Barcode2.Design.I2OF5.CheckDigitSchemes)
        Me.Barcode21.Config.DecoderParameters.KOREAN_3OF5 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.KOREAN_3OF5Params.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.MSI = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.MSIParams.CheckDigitCount = CType(255, Symbol.Barcode2.Design.CheckDigitCounts)
        Me.Barcode21.Config.DecoderParameters.MSIParams.CheckDigitScheme = CType(255, Symbol.Barcode2.Design.CheckDigitSchemes)
        Me.Barcode21.Config.DecoderParameters.MSIParams.Redundancy = True
        Me.Barcode21.Config.DecoderParameters.MSIParams.ReportCheckDigit = False
        Me.Barcode21.Config.DecoderParameters.UPCA = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.UPCAParams.Preamble = CType(255, Symbol.Barcode2.Design.Preambles)
        Me.Barcode21.Config.DecoderParameters.UPCAParams.ReportCheckDigit = True
        Me.Barcode21.Config.DecoderParameters.UPCE0 = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.ConvertToUPCA = False
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.Preamble = CType(255, Symbol.Barcode2.Design.Preambles)
        Me.Barcode21.Config.DecoderParameters.UPCE0Params.ReportCheckDigit = False
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimDuration = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimMode = CType(255, Symbol.Barcode2.Design.AIM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.AimType = CType(255, Symbol.Barcode2.Design.AIM_TYPE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.BeamTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.DPMMode = CType(255, Symbol.Barcode2.Design.DPM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.FocusMode = CType(255, Symbol.Barcode2.Design.FOCUS_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.FocusPosition = CType(255, Symbol.Barcode2.Design.FOCUS_POSITION)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.IlluminationMode = CType(255, Symbol.Barcode2.Design.ILLUMINATION_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.ImageCaptureTimeout = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.ImageCompressionTimeout = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.Inverse1DMode = CType(255, Symbol.Barcode2.Design.INVERSE1D_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.LinearSecurityLevel = CType(255, Symbol.Barcode2.Design.LINEAR_SECURITY_LEVEL)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PicklistMode = CType(255, Symbol.Barcode2.Design.PICKLIST_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PointerTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.PoorQuality1DMode = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFFeedback = CType(255, Symbol.Barcode2.Design.VIEWFINDER_FEEDBACK)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFFeedbackTime = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFMode = CType(255, Symbol.Barcode2.Design.VIEWFINDER_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Bottom = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Left = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Right = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.ImagerSpecific.VFPosition.Top = 0
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimDuration = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimMode = CType(255, Symbol.Barcode2.Design.AIM_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.AimType = CType(255, Symbol.Barcode2.Design.AIM_TYPE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BeamTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BeamWidth = CType(255, Symbol.Barcode2.Design.BEAM_WIDTH)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.BidirRedundancy = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.ControlScanLed = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.DBPMode = CType(255, Symbol.Barcode2.Design.DBP_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.KlasseEinsEnable = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.LinearSecurityLevel = CType(255, Symbol.Barcode2.Design.LINEAR_SECURITY_LEVEL)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.PointerTimer = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.RasterHeight = -1
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.RasterMode = CType(255, Symbol.Barcode2.Design.RASTER_MODE)
        Me.Barcode21.Config.ReaderParameters.ReaderSpecific.LaserSpecific.ScanLedLogicLevel = CType(255, Symbol.Barcode2.Design.DisabledEnabled)
        Me.Barcode21.Config.ScanParameters.BeepFrequency = 2670
        Me.Barcode21.Config.ScanParameters.BeepTime = 200
        Me.Barcode21.Config.ScanParameters.CodeIdType = CType(255, Symbol.Barcode2.Design.CodeIdTypes)
        Me.Barcode21.Config.ScanParameters.LedTime = 3000
        Me.Barcode21.Config.ScanParameters.ScanType = CType(255, Symbol.Barcode2.Design.SCANTYPES)
        Me.Barcode21.Config.ScanParameters.WaveFile = ""
        Me.Barcode21.DeviceType = CType(255, Symbol.Barcode2.DEVICETYPES)
        Me.Barcode21.EnableScanner = False
        '
        'ButtonProcess
        '
        Me.ButtonProcess.Location = New System.Drawing.Point(60, 151)
        Me.ButtonProcess.Name = "ButtonProcess"
        Me.ButtonProcess.Size = New System.Drawing.Size(120, 46)
        Me.ButtonProcess.TabIndex = 12
        Me.ButtonProcess.Text = "Process"
        '
        'lblMessage
        '
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(0, 96)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(240, 45)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'FormInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.ButtonProcess)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.TextBoxCase)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ComboBoxLocation)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormInventory"
        Me.Text = " Inventory"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents TextBoxCase As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Barcode21 As Symbol.Barcode2.Design.Barcode2
    Friend WithEvents ButtonProcess As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
End Class
