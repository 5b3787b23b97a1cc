<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPackVerify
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
        Me.txtBoxLabel = New System.Windows.Forms.TextBox
        Me.BoxLabel = New System.Windows.Forms.Label
        Me.Barcode21 = New Symbol.Barcode2.Design.Barcode2
        Me.TubeLabel = New System.Windows.Forms.Label
        Me.txtTubeLabel = New System.Windows.Forms.TextBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.lblProblem = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TxtBoxQuality = New System.Windows.Forms.TextBox
        Me.Quality = New System.Windows.Forms.Label
        Me.txtTubeQuality = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTest = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(14, 220)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(99, 28)
        Me.ButtonReturn.TabIndex = 12
        Me.ButtonReturn.Text = "Back"
        '
        'txtBoxLabel
        '
        Me.txtBoxLabel.Location = New System.Drawing.Point(123, 1)
        Me.txtBoxLabel.Name = "txtBoxLabel"
        Me.txtBoxLabel.Size = New System.Drawing.Size(99, 21)
        Me.txtBoxLabel.TabIndex = 11
        '
        'BoxLabel
        '
        Me.BoxLabel.Location = New System.Drawing.Point(21, 2)
        Me.BoxLabel.Name = "BoxLabel"
        Me.BoxLabel.Size = New System.Drawing.Size(63, 20)
        Me.BoxLabel.Text = "Box Label"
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
        Me.Barcode21.EnableScanner = True
        '
        'TubeLabel
        '
        Me.TubeLabel.Location = New System.Drawing.Point(20, 51)
        Me.TubeLabel.Name = "TubeLabel"
        Me.TubeLabel.Size = New System.Drawing.Size(83, 21)
        Me.TubeLabel.Text = "Tube Label"
        '
        'txtTubeLabel
        '
        Me.txtTubeLabel.Location = New System.Drawing.Point(123, 49)
        Me.txtTubeLabel.Name = "txtTubeLabel"
        Me.txtTubeLabel.Size = New System.Drawing.Size(99, 21)
        Me.txtTubeLabel.TabIndex = 19
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(62, 104)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(168, 90)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(119, 220)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(99, 28)
        Me.btnReset.TabIndex = 41
        Me.btnReset.Text = "Reset"
        '
        'lblProblem
        '
        Me.lblProblem.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Regular)
        Me.lblProblem.ForeColor = System.Drawing.Color.Red
        Me.lblProblem.Location = New System.Drawing.Point(14, 161)
        Me.lblProblem.Name = "lblProblem"
        Me.lblProblem.Size = New System.Drawing.Size(54, 56)
        Me.lblProblem.Text = "X"
        Me.lblProblem.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblProblem.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(184, 197)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 17)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "test"
        Me.Button1.Visible = False
        '
        'TxtBoxQuality
        '
        Me.TxtBoxQuality.Location = New System.Drawing.Point(123, 25)
        Me.TxtBoxQuality.Name = "TxtBoxQuality"
        Me.TxtBoxQuality.Size = New System.Drawing.Size(99, 21)
        Me.TxtBoxQuality.TabIndex = 52
        '
        'Quality
        '
        Me.Quality.Location = New System.Drawing.Point(19, 27)
        Me.Quality.Name = "Quality"
        Me.Quality.Size = New System.Drawing.Size(83, 21)
        Me.Quality.Text = "Box Quality"
        '
        'txtTubeQuality
        '
        Me.txtTubeQuality.Location = New System.Drawing.Point(123, 75)
        Me.txtTubeQuality.Name = "txtTubeQuality"
        Me.txtTubeQuality.Size = New System.Drawing.Size(99, 21)
        Me.txtTubeQuality.TabIndex = 59
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 21)
        Me.Label1.Text = "Tube Quality"
        '
        'txtTest
        '
        Me.txtTest.Location = New System.Drawing.Point(79, 193)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(99, 21)
        Me.txtTest.TabIndex = 61
        Me.txtTest.Visible = False
        '
        'FormPackVerify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.txtTest)
        Me.Controls.Add(Me.txtTubeQuality)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtBoxQuality)
        Me.Controls.Add(Me.Quality)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblProblem)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.txtTubeLabel)
        Me.Controls.Add(Me.TubeLabel)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.txtBoxLabel)
        Me.Controls.Add(Me.BoxLabel)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormPackVerify"
        Me.Text = "Pack Verify"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents txtBoxLabel As System.Windows.Forms.TextBox
    Friend WithEvents BoxLabel As System.Windows.Forms.Label
    Friend WithEvents Barcode21 As Symbol.Barcode2.Design.Barcode2
    Friend WithEvents TubeLabel As System.Windows.Forms.Label
    Friend WithEvents txtTubeLabel As System.Windows.Forms.TextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblProblem As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TxtBoxQuality As System.Windows.Forms.TextBox
    Friend WithEvents Quality As System.Windows.Forms.Label
    Friend WithEvents txtTubeQuality As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTest As TextBox
End Class
