<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEdit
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
    'NOTE:  The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.TextBoxCase = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(5, 222)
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(123, 222)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(99, 28)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "Save"
        '
        'FormEdit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button1)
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
        Me.Name = "FormEdit"
        Me.Text = " Edit"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents TextBoxCase As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
