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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.TextBoxBoxLabel = New System.Windows.Forms.TextBox
        Me.BoxLabel = New System.Windows.Forms.Label
        Me.Barcode21 = New Symbol.Barcode2.Design.Barcode2
        Me.TubeLabel = New System.Windows.Forms.Label
        Me.TextBoxTubeLabel = New System.Windows.Forms.TextBox
        Me.lblMessage = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.lblProblem = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBoxQuality = New System.Windows.Forms.TextBox
        Me.Quality = New System.Windows.Forms.Label
        Me.QualityD = New System.Windows.Forms.RadioButton
        Me.QualityM = New System.Windows.Forms.RadioButton
        Me.QualityB = New System.Windows.Forms.RadioButton
        Me.QualityR = New System.Windows.Forms.RadioButton
        Me.QualityBM = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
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
        'TextBoxBoxLabel
        '
        Me.TextBoxBoxLabel.Location = New System.Drawing.Point(123, 23)
        Me.TextBoxBoxLabel.Name = "TextBoxBoxLabel"
        Me.TextBoxBoxLabel.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxBoxLabel.TabIndex = 11
        Me.TextBoxBoxLabel.Visible = False
        '
        'BoxLabel
        '
        Me.BoxLabel.Location = New System.Drawing.Point(21, 24)
        Me.BoxLabel.Name = "BoxLabel"
        Me.BoxLabel.Size = New System.Drawing.Size(63, 20)
        Me.BoxLabel.Text = "Box Label"
        Me.BoxLabel.Visible = False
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
        Me.TubeLabel.Location = New System.Drawing.Point(20, 44)
        Me.TubeLabel.Name = "TubeLabel"
        Me.TubeLabel.Size = New System.Drawing.Size(83, 21)
        Me.TubeLabel.Text = "Tube Label"
        '
        'TextBoxTubeLabel
        '
        Me.TextBoxTubeLabel.Location = New System.Drawing.Point(123, 44)
        Me.TextBoxTubeLabel.Name = "TextBoxTubeLabel"
        Me.TextBoxTubeLabel.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxTubeLabel.TabIndex = 19
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(62, 153)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(168, 62)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.lblProblem.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblProblem.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(176, 206)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(46, 17)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "test"
        Me.Button1.Visible = False
        '
        'TextBoxQuality
        '
        Me.TextBoxQuality.Location = New System.Drawing.Point(123, 65)
        Me.TextBoxQuality.Name = "TextBoxQuality"
        Me.TextBoxQuality.Size = New System.Drawing.Size(99, 21)
        Me.TextBoxQuality.TabIndex = 52
        Me.TextBoxQuality.Visible = False
        '
        'Quality
        '
        Me.Quality.Location = New System.Drawing.Point(19, 65)
        Me.Quality.Name = "Quality"
        Me.Quality.Size = New System.Drawing.Size(83, 21)
        Me.Quality.Text = "Quality"
        '
        'QualityD
        '
        Me.QualityD.Location = New System.Drawing.Point(6, 3)
        Me.QualityD.Name = "QualityD"
        Me.QualityD.Size = New System.Drawing.Size(35, 22)
        Me.QualityD.TabIndex = 58
        Me.QualityD.Text = "D"
        '
        'QualityM
        '
        Me.QualityM.Location = New System.Drawing.Point(45, 3)
        Me.QualityM.Name = "QualityM"
        Me.QualityM.Size = New System.Drawing.Size(35, 22)
        Me.QualityM.TabIndex = 59
        Me.QualityM.Text = "M"
        '
        'QualityB
        '
        Me.QualityB.Location = New System.Drawing.Point(88, 3)
        Me.QualityB.Name = "QualityB"
        Me.QualityB.Size = New System.Drawing.Size(35, 22)
        Me.QualityB.TabIndex = 60
        Me.QualityB.Text = "B"
        '
        'QualityR
        '
        Me.QualityR.Location = New System.Drawing.Point(123, 3)
        Me.QualityR.Name = "QualityR"
        Me.QualityR.Size = New System.Drawing.Size(35, 22)
        Me.QualityR.TabIndex = 61
        Me.QualityR.Text = "R"
        '
        'QualityBM
        '
        Me.QualityBM.Location = New System.Drawing.Point(154, 3)
        Me.QualityBM.Name = "QualityBM"
        Me.QualityBM.Size = New System.Drawing.Size(47, 22)
        Me.QualityBM.TabIndex = 62
        Me.QualityBM.Text = "BM"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.QualityD)
        Me.Panel1.Controls.Add(Me.QualityBM)
        Me.Panel1.Controls.Add(Me.QualityM)
        Me.Panel1.Controls.Add(Me.QualityR)
        Me.Panel1.Controls.Add(Me.QualityB)
        Me.Panel1.Location = New System.Drawing.Point(14, 88)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 33)
        '
        'FormPackVerify
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxQuality)
        Me.Controls.Add(Me.Quality)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblProblem)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.TextBoxTubeLabel)
        Me.Controls.Add(Me.TubeLabel)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.TextBoxBoxLabel)
        Me.Controls.Add(Me.BoxLabel)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormPackVerify"
        Me.Text = "Pack Verify"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TextBoxBoxLabel As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTubeLabel As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxQuality As System.Windows.Forms.TextBox
    Friend WithEvents QualityD As System.Windows.Forms.RadioButton
    Friend WithEvents QualityM As System.Windows.Forms.RadioButton
    Friend WithEvents QualityB As System.Windows.Forms.RadioButton
    Friend WithEvents QualityR As System.Windows.Forms.RadioButton
    Friend WithEvents QualityBM As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
