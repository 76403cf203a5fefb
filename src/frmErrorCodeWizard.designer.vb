<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorCodeWizard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrorCodeWizard))
        Me.listOS = New System.Windows.Forms.ListBox
        Me.TxtErrCode = New System.Windows.Forms.TextBox
        Me.listFailMode = New System.Windows.Forms.ListBox
        Me.listServiceAction = New System.Windows.Forms.ListBox
        Me.grpFailure = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.listFailure = New System.Windows.Forms.ListBox
        Me.rInputDevices = New System.Windows.Forms.RadioButton
        Me.rOtherDevices = New System.Windows.Forms.RadioButton
        Me.rPower = New System.Windows.Forms.RadioButton
        Me.rPrinterFax = New System.Windows.Forms.RadioButton
        Me.rSystemboardCPU = New System.Windows.Forms.RadioButton
        Me.rDrivesRemovable = New System.Windows.Forms.RadioButton
        Me.rDrivesMassStorage = New System.Windows.Forms.RadioButton
        Me.rDisplay = New System.Windows.Forms.RadioButton
        Me.rCommunications = New System.Windows.Forms.RadioButton
        Me.rGeneral = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnCopy = New System.Windows.Forms.Button
        Me.btnNew = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.rReturnedUnused = New System.Windows.Forms.RadioButton
        Me.grpFailure.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'listOS
        '
        Me.listOS.FormattingEnabled = True
        Me.listOS.Location = New System.Drawing.Point(12, 78)
        Me.listOS.Name = "listOS"
        Me.listOS.Size = New System.Drawing.Size(133, 238)
        Me.listOS.TabIndex = 0
        '
        'TxtErrCode
        '
        Me.TxtErrCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtErrCode.Location = New System.Drawing.Point(85, 534)
        Me.TxtErrCode.Name = "TxtErrCode"
        Me.TxtErrCode.Size = New System.Drawing.Size(107, 32)
        Me.TxtErrCode.TabIndex = 1
        '
        'listFailMode
        '
        Me.listFailMode.FormattingEnabled = True
        Me.listFailMode.Location = New System.Drawing.Point(151, 78)
        Me.listFailMode.Name = "listFailMode"
        Me.listFailMode.Size = New System.Drawing.Size(196, 238)
        Me.listFailMode.TabIndex = 2
        '
        'listServiceAction
        '
        Me.listServiceAction.FormattingEnabled = True
        Me.listServiceAction.Location = New System.Drawing.Point(353, 78)
        Me.listServiceAction.Name = "listServiceAction"
        Me.listServiceAction.Size = New System.Drawing.Size(238, 238)
        Me.listServiceAction.TabIndex = 3
        '
        'grpFailure
        '
        Me.grpFailure.Controls.Add(Me.PictureBox1)
        Me.grpFailure.Controls.Add(Me.listFailure)
        Me.grpFailure.Controls.Add(Me.rInputDevices)
        Me.grpFailure.Controls.Add(Me.rOtherDevices)
        Me.grpFailure.Controls.Add(Me.rPower)
        Me.grpFailure.Controls.Add(Me.rPrinterFax)
        Me.grpFailure.Controls.Add(Me.rSystemboardCPU)
        Me.grpFailure.Controls.Add(Me.rDrivesRemovable)
        Me.grpFailure.Controls.Add(Me.rDrivesMassStorage)
        Me.grpFailure.Controls.Add(Me.rDisplay)
        Me.grpFailure.Controls.Add(Me.rCommunications)
        Me.grpFailure.Controls.Add(Me.rGeneral)
        Me.grpFailure.Location = New System.Drawing.Point(12, 322)
        Me.grpFailure.Name = "grpFailure"
        Me.grpFailure.Size = New System.Drawing.Size(579, 197)
        Me.grpFailure.TabIndex = 4
        Me.grpFailure.TabStop = False
        Me.grpFailure.Text = "4 Symptom/Device Failure"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 144)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(155, 46)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'listFailure
        '
        Me.listFailure.FormattingEnabled = True
        Me.listFailure.Location = New System.Drawing.Point(285, 18)
        Me.listFailure.Name = "listFailure"
        Me.listFailure.Size = New System.Drawing.Size(288, 173)
        Me.listFailure.TabIndex = 10
        '
        'rInputDevices
        '
        Me.rInputDevices.AutoSize = True
        Me.rInputDevices.Location = New System.Drawing.Point(135, 20)
        Me.rInputDevices.Name = "rInputDevices"
        Me.rInputDevices.Size = New System.Drawing.Size(91, 17)
        Me.rInputDevices.TabIndex = 9
        Me.rInputDevices.TabStop = True
        Me.rInputDevices.Text = "Input Devices"
        Me.rInputDevices.UseVisualStyleBackColor = True
        '
        'rOtherDevices
        '
        Me.rOtherDevices.AutoSize = True
        Me.rOtherDevices.Location = New System.Drawing.Point(135, 43)
        Me.rOtherDevices.Name = "rOtherDevices"
        Me.rOtherDevices.Size = New System.Drawing.Size(93, 17)
        Me.rOtherDevices.TabIndex = 8
        Me.rOtherDevices.TabStop = True
        Me.rOtherDevices.Text = "Other Devices"
        Me.rOtherDevices.UseVisualStyleBackColor = True
        '
        'rPower
        '
        Me.rPower.AutoSize = True
        Me.rPower.Location = New System.Drawing.Point(135, 66)
        Me.rPower.Name = "rPower"
        Me.rPower.Size = New System.Drawing.Size(141, 17)
        Me.rPower.TabIndex = 7
        Me.rPower.TabStop = True
        Me.rPower.Text = "Power Supllies, Batteries"
        Me.rPower.UseVisualStyleBackColor = True
        '
        'rPrinterFax
        '
        Me.rPrinterFax.AutoSize = True
        Me.rPrinterFax.Location = New System.Drawing.Point(135, 89)
        Me.rPrinterFax.Name = "rPrinterFax"
        Me.rPrinterFax.Size = New System.Drawing.Size(144, 17)
        Me.rPrinterFax.TabIndex = 6
        Me.rPrinterFax.TabStop = True
        Me.rPrinterFax.Text = "Printer, Fax, Multifunction"
        Me.rPrinterFax.UseVisualStyleBackColor = True
        '
        'rSystemboardCPU
        '
        Me.rSystemboardCPU.AutoSize = True
        Me.rSystemboardCPU.Location = New System.Drawing.Point(135, 112)
        Me.rSystemboardCPU.Name = "rSystemboardCPU"
        Me.rSystemboardCPU.Size = New System.Drawing.Size(116, 17)
        Me.rSystemboardCPU.TabIndex = 5
        Me.rSystemboardCPU.TabStop = True
        Me.rSystemboardCPU.Text = "System board/CPU"
        Me.rSystemboardCPU.UseVisualStyleBackColor = True
        '
        'rDrivesRemovable
        '
        Me.rDrivesRemovable.AutoSize = True
        Me.rDrivesRemovable.Location = New System.Drawing.Point(6, 112)
        Me.rDrivesRemovable.Name = "rDrivesRemovable"
        Me.rDrivesRemovable.Size = New System.Drawing.Size(112, 17)
        Me.rDrivesRemovable.TabIndex = 4
        Me.rDrivesRemovable.TabStop = True
        Me.rDrivesRemovable.Text = "Drives-Removable"
        Me.rDrivesRemovable.UseVisualStyleBackColor = True
        '
        'rDrivesMassStorage
        '
        Me.rDrivesMassStorage.AutoSize = True
        Me.rDrivesMassStorage.Location = New System.Drawing.Point(6, 89)
        Me.rDrivesMassStorage.Name = "rDrivesMassStorage"
        Me.rDrivesMassStorage.Size = New System.Drawing.Size(123, 17)
        Me.rDrivesMassStorage.TabIndex = 3
        Me.rDrivesMassStorage.TabStop = True
        Me.rDrivesMassStorage.Text = "Drives-Mass Storage"
        Me.rDrivesMassStorage.UseVisualStyleBackColor = True
        '
        'rDisplay
        '
        Me.rDisplay.AutoSize = True
        Me.rDisplay.Location = New System.Drawing.Point(6, 66)
        Me.rDisplay.Name = "rDisplay"
        Me.rDisplay.Size = New System.Drawing.Size(59, 17)
        Me.rDisplay.TabIndex = 2
        Me.rDisplay.TabStop = True
        Me.rDisplay.Text = "Display"
        Me.rDisplay.UseVisualStyleBackColor = True
        '
        'rCommunications
        '
        Me.rCommunications.AutoSize = True
        Me.rCommunications.Location = New System.Drawing.Point(6, 43)
        Me.rCommunications.Name = "rCommunications"
        Me.rCommunications.Size = New System.Drawing.Size(102, 17)
        Me.rCommunications.TabIndex = 1
        Me.rCommunications.TabStop = True
        Me.rCommunications.Text = "Communications"
        Me.rCommunications.UseVisualStyleBackColor = True
        '
        'rGeneral
        '
        Me.rGeneral.AutoSize = True
        Me.rGeneral.Location = New System.Drawing.Point(6, 20)
        Me.rGeneral.Name = "rGeneral"
        Me.rGeneral.Size = New System.Drawing.Size(62, 17)
        Me.rGeneral.TabIndex = 0
        Me.rGeneral.TabStop = True
        Me.rGeneral.Text = "General"
        Me.rGeneral.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "1 Operating System"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(148, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "2 Mode of Failure"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(350, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "3 Service Action"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 548)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Error Code"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(501, 543)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(90, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(298, 544)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(90, 23)
        Me.btnCopy.TabIndex = 10
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(394, 543)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(90, 23)
        Me.btnNew.TabIndex = 11
        Me.btnNew.Text = "New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(350, 522)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(243, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Copyright 2007 PelviMex, Inc. All rights reserved."
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(603, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+N"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(131, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = " "
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeyDisplayString = "Ctrl+C"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'rReturnedUnused
        '
        Me.rReturnedUnused.AutoSize = True
        Me.rReturnedUnused.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rReturnedUnused.Location = New System.Drawing.Point(12, 35)
        Me.rReturnedUnused.Name = "rReturnedUnused"
        Me.rReturnedUnused.Size = New System.Drawing.Size(151, 17)
        Me.rReturnedUnused.TabIndex = 14
        Me.rReturnedUnused.TabStop = True
        Me.rReturnedUnused.Text = "Part Returned Unused"
        Me.rReturnedUnused.UseVisualStyleBackColor = True
        '
        'frmErrorCodeWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 579)
        Me.Controls.Add(Me.rReturnedUnused)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpFailure)
        Me.Controls.Add(Me.listServiceAction)
        Me.Controls.Add(Me.listFailMode)
        Me.Controls.Add(Me.TxtErrCode)
        Me.Controls.Add(Me.listOS)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErrorCodeWizard"
        Me.Text = "Error Code Wizard"
        Me.grpFailure.ResumeLayout(False)
        Me.grpFailure.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents listOS As System.Windows.Forms.ListBox
    Friend WithEvents TxtErrCode As System.Windows.Forms.TextBox
    Friend WithEvents listFailMode As System.Windows.Forms.ListBox
    Friend WithEvents listServiceAction As System.Windows.Forms.ListBox
    Friend WithEvents grpFailure As System.Windows.Forms.GroupBox
    Friend WithEvents rInputDevices As System.Windows.Forms.RadioButton
    Friend WithEvents rOtherDevices As System.Windows.Forms.RadioButton
    Friend WithEvents rPower As System.Windows.Forms.RadioButton
    Friend WithEvents rPrinterFax As System.Windows.Forms.RadioButton
    Friend WithEvents rSystemboardCPU As System.Windows.Forms.RadioButton
    Friend WithEvents rDrivesRemovable As System.Windows.Forms.RadioButton
    Friend WithEvents rDrivesMassStorage As System.Windows.Forms.RadioButton
    Friend WithEvents rDisplay As System.Windows.Forms.RadioButton
    Friend WithEvents rCommunications As System.Windows.Forms.RadioButton
    Friend WithEvents rGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents listFailure As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rReturnedUnused As System.Windows.Forms.RadioButton

End Class
