<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTransfer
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ComboBoxLocation = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBoxShipment = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBoxCase = New System.Windows.Forms.TextBox()
        Me.Barcode21 = New Symbol.Barcode2.Design.Barcode2()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ButtonProcess = New System.Windows.Forms.Button()
        Me.ButtonReturn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 20)
        Me.Label1.Text = "Location"
        '
        'ComboBoxLocation
        '
        Me.ComboBoxLocation.Location = New System.Drawing.Point(102, 8)
        Me.ComboBoxLocation.Name = "ComboBoxLocation"
        Me.ComboBoxLocation.Size = New System.Drawing.Size(121, 22)
        Me.ComboBoxLocation.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(21, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 20)
        Me.Label3.Text = "Shipment #"
        '
        'TextBoxShipment
        '
        Me.TextBoxShipment.Location = New System.Drawing.Point(102, 38)
        Me.TextBoxShipment.Name = "TextBoxShipment"
        Me.TextBoxShipment.Size = New System.Drawing.Size(121, 21)
        Me.TextBoxShipment.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(21, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 20)
        Me.Label2.Text = "Case ID"
        '
        'TextBoxCase
        '
        Me.TextBoxCase.Location = New System.Drawing.Point(102, 67)
        Me.TextBoxCase.Name = "TextBoxCase"
        Me.TextBoxCase.Size = New System.Drawing.Size(121, 21)
        Me.TextBoxCase.TabIndex = 3
        '
        'Barcode21
        '
        Me.Barcode21.DeviceType = CType(255, Symbol.Barcode2.DEVICETYPES)
        Me.Barcode21.EnableScanner = False
        '
        'lblMessage
        '
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(0, 97)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(240, 45)
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ButtonProcess
        '
        Me.ButtonProcess.Location = New System.Drawing.Point(61, 150)
        Me.ButtonProcess.Name = "ButtonProcess"
        Me.ButtonProcess.Size = New System.Drawing.Size(120, 46)
        Me.ButtonProcess.TabIndex = 4
        Me.ButtonProcess.Text = "Process"
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(60, 210)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(121, 46)
        Me.ButtonReturn.TabIndex = 5
        Me.ButtonReturn.Text = "Back"
        '
        'FormTransfer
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
        Me.Controls.Add(Me.TextBoxShipment)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ComboBoxLocation)
        Me.Controls.Add(Me.Label1)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormTransfer"
        Me.Text = " Transfer"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxShipment As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxCase As System.Windows.Forms.TextBox
    Friend WithEvents Barcode21 As Symbol.Barcode2.Design.Barcode2
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents ButtonProcess As System.Windows.Forms.Button
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
End Class
