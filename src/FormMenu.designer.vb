<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMenu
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
        Me.ButtonReturn = New System.Windows.Forms.Button
        Me.ButtonShip = New System.Windows.Forms.Button
        Me.ButtonVoid = New System.Windows.Forms.Button
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.ButtonPackVerify = New System.Windows.Forms.Button
        Me.ButtonLocate = New System.Windows.Forms.Button
        Me.ButtonLookup = New System.Windows.Forms.Button
        Me.ButtonNewUser = New System.Windows.Forms.Button
        Me.ButtonRefresh = New System.Windows.Forms.Button
        Me.BtnInventory = New System.Windows.Forms.Button
        Me.BtnTransactionHistory = New System.Windows.Forms.Button
        Me.ButtonTransfer1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButtonReturn
        '
        Me.ButtonReturn.Location = New System.Drawing.Point(28, 237)
        Me.ButtonReturn.Name = "ButtonReturn"
        Me.ButtonReturn.Size = New System.Drawing.Size(184, 30)
        Me.ButtonReturn.TabIndex = 9
        Me.ButtonReturn.Text = "Exit"
        '
        'ButtonShip
        '
        Me.ButtonShip.Location = New System.Drawing.Point(125, 169)
        Me.ButtonShip.Name = "ButtonShip"
        Me.ButtonShip.Size = New System.Drawing.Size(87, 30)
        Me.ButtonShip.TabIndex = 8
        Me.ButtonShip.Text = "Ship"
        '
        'ButtonVoid
        '
        Me.ButtonVoid.Location = New System.Drawing.Point(28, 136)
        Me.ButtonVoid.Name = "ButtonVoid"
        Me.ButtonVoid.Size = New System.Drawing.Size(87, 30)
        Me.ButtonVoid.TabIndex = 7
        Me.ButtonVoid.Text = "Void"
        '
        'ButtonPackVerify
        '
        Me.ButtonPackVerify.Location = New System.Drawing.Point(28, 36)
        Me.ButtonPackVerify.Name = "ButtonPackVerify"
        Me.ButtonPackVerify.Size = New System.Drawing.Size(184, 30)
        Me.ButtonPackVerify.TabIndex = 6
        Me.ButtonPackVerify.Text = "Pack Verify"
        '
        'ButtonLocate
        '
        Me.ButtonLocate.Location = New System.Drawing.Point(28, 3)
        Me.ButtonLocate.Name = "ButtonLocate"
        Me.ButtonLocate.Size = New System.Drawing.Size(184, 30)
        Me.ButtonLocate.TabIndex = 5
        Me.ButtonLocate.Text = "Locate"
        '
        'ButtonLookup
        '
        Me.ButtonLookup.Location = New System.Drawing.Point(28, 169)
        Me.ButtonLookup.Name = "ButtonLookup"
        Me.ButtonLookup.Size = New System.Drawing.Size(87, 30)
        Me.ButtonLookup.TabIndex = 10
        Me.ButtonLookup.Text = "Lookup"
        '
        'ButtonNewUser
        '
        Me.ButtonNewUser.Location = New System.Drawing.Point(28, 203)
        Me.ButtonNewUser.Name = "ButtonNewUser"
        Me.ButtonNewUser.Size = New System.Drawing.Size(87, 30)
        Me.ButtonNewUser.TabIndex = 11
        Me.ButtonNewUser.Text = "Add User"
        '
        'ButtonRefresh
        '
        Me.ButtonRefresh.Location = New System.Drawing.Point(125, 203)
        Me.ButtonRefresh.Name = "ButtonRefresh"
        Me.ButtonRefresh.Size = New System.Drawing.Size(87, 30)
        Me.ButtonRefresh.TabIndex = 12
        Me.ButtonRefresh.Text = "Refresh"
        '
        'BtnInventory
        '
        Me.BtnInventory.Location = New System.Drawing.Point(29, 69)
        Me.BtnInventory.Name = "BtnInventory"
        Me.BtnInventory.Size = New System.Drawing.Size(184, 30)
        Me.BtnInventory.TabIndex = 13
        Me.BtnInventory.Text = "Inventory"
        '
        'BtnTransactionHistory
        '
        Me.BtnTransactionHistory.Location = New System.Drawing.Point(29, 103)
        Me.BtnTransactionHistory.Name = "BtnTransactionHistory"
        Me.BtnTransactionHistory.Size = New System.Drawing.Size(184, 30)
        Me.BtnTransactionHistory.TabIndex = 14
        Me.BtnTransactionHistory.Text = "Transaction History"
        '
        'ButtonTransfer1
        '
        Me.ButtonTransfer1.Location = New System.Drawing.Point(125, 136)
        Me.ButtonTransfer1.Name = "ButtonTransfer1"
        Me.ButtonTransfer1.Size = New System.Drawing.Size(86, 30)
        Me.ButtonTransfer1.TabIndex = 15
        Me.ButtonTransfer1.Text = "Transfer"
        '
        'FormMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 280)
        Me.Controls.Add(Me.ButtonTransfer1)
        Me.Controls.Add(Me.BtnTransactionHistory)
        Me.Controls.Add(Me.BtnInventory)
        Me.Controls.Add(Me.ButtonRefresh)
        Me.Controls.Add(Me.ButtonNewUser)
        Me.Controls.Add(Me.ButtonLookup)
        Me.Controls.Add(Me.ButtonReturn)
        Me.Controls.Add(Me.ButtonShip)
        Me.Controls.Add(Me.ButtonVoid)
        Me.Controls.Add(Me.ButtonPackVerify)
        Me.Controls.Add(Me.ButtonLocate)
        Me.Menu = Me.mainMenu1
        Me.Name = "FormMenu"
        Me.Text = " Universal Wireless Inventory"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonReturn As System.Windows.Forms.Button
    Friend WithEvents ButtonShip As System.Windows.Forms.Button
    Friend WithEvents ButtonVoid As System.Windows.Forms.Button
    Private WithEvents mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents ButtonPackVerify As System.Windows.Forms.Button
    Friend WithEvents ButtonLocate As System.Windows.Forms.Button
    Friend WithEvents ButtonLookup As System.Windows.Forms.Button
    Friend WithEvents ButtonNewUser As System.Windows.Forms.Button
    Friend WithEvents ButtonRefresh As System.Windows.Forms.Button
    Friend WithEvents BtnInventory As System.Windows.Forms.Button
    Friend WithEvents BtnTransactionHistory As System.Windows.Forms.Button
    Friend WithEvents ButtonTransfer1 As System.Windows.Forms.Button
End Class
