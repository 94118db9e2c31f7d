<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddContact
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddContact))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.txtSearchPhrase = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnRemoveAttachment = New System.Windows.Forms.Button()
        Me.lstAttachments = New System.Windows.Forms.ListBox()
        Me.statusStrip = New System.Windows.Forms.StatusStrip()
        Me.statusBar = New System.Windows.Forms.ToolStripStatusLabel()
        Me.chkMakeDefault = New System.Windows.Forms.CheckBox()
        Me.cbContactMethod = New System.Windows.Forms.ComboBox()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lstAccountsChosen = New System.Windows.Forms.ListBox()
        Me.lstAccounts = New System.Windows.Forms.ListBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblEnterSearchName = New System.Windows.Forms.Label()
        Me.lblChooseAccounts = New System.Windows.Forms.Label()
        Me.lblSelectedAccounts = New System.Windows.Forms.Label()
        Me.lblContactMethod = New System.Windows.Forms.Label()
        Me.lblAttachments = New System.Windows.Forms.Label()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgHelp
        '
        Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgHelp.Image = My.Resources.Resources.help_and_support_icon
        Me.imgHelp.Location = New System.Drawing.Point(347, 3)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(55, 21)
        Me.imgHelp.TabIndex = 16
        Me.imgHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgHelp, "Click to access Help")
        '
        'txtSearchPhrase
        '
        Me.txtSearchPhrase.AcceptsReturn = True
        Me.txtSearchPhrase.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearchPhrase.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearchPhrase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchPhrase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearchPhrase.Location = New System.Drawing.Point(8, 32)
        Me.txtSearchPhrase.MaxLength = 0
        Me.txtSearchPhrase.Name = "txtSearchPhrase"
        Me.txtSearchPhrase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearchPhrase.Size = New System.Drawing.Size(145, 20)
        Me.txtSearchPhrase.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSearch.Location = New System.Drawing.Point(160, 32)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSearch.Size = New System.Drawing.Size(65, 25)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnRemoveAttachment
        '
        Me.btnRemoveAttachment.BackColor = System.Drawing.SystemColors.Control
        Me.btnRemoveAttachment.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRemoveAttachment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveAttachment.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRemoveAttachment.Location = New System.Drawing.Point(8, 344)
        Me.btnRemoveAttachment.Name = "btnRemoveAttachment"
        Me.btnRemoveAttachment.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRemoveAttachment.Size = New System.Drawing.Size(201, 23)
        Me.btnRemoveAttachment.TabIndex = 7
        Me.btnRemoveAttachment.Text = "Remove"
        Me.btnRemoveAttachment.UseVisualStyleBackColor = False
        '
        'lstAttachments
        '
        Me.lstAttachments.BackColor = System.Drawing.SystemColors.Window
        Me.lstAttachments.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAttachments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAttachments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAttachments.ItemHeight = 14
        Me.lstAttachments.Location = New System.Drawing.Point(8, 264)
        Me.lstAttachments.Name = "lstAttachments"
        Me.lstAttachments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAttachments.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstAttachments.Size = New System.Drawing.Size(201, 74)
        Me.lstAttachments.TabIndex = 6
        '
        'statusStrip
        '
        Me.statusStrip.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.statusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusBar})
        Me.statusStrip.Location = New System.Drawing.Point(0, 416)
        Me.statusStrip.Name = "statusStrip"
        Me.statusStrip.Size = New System.Drawing.Size(402, 22)
        Me.statusStrip.SizingGrip = False
        Me.statusStrip.TabIndex = 15
        '
        'statusBar
        '
        Me.statusBar.Name = "statusBar"
        Me.statusBar.Size = New System.Drawing.Size(0, 17)
        '
        'chkMakeDefault
        '
        Me.chkMakeDefault.BackColor = System.Drawing.SystemColors.Control
        Me.chkMakeDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMakeDefault.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMakeDefault.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMakeDefault.Location = New System.Drawing.Point(224, 288)
        Me.chkMakeDefault.Name = "chkMakeDefault"
        Me.chkMakeDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMakeDefault.Size = New System.Drawing.Size(89, 17)
        Me.chkMakeDefault.TabIndex = 9
        Me.chkMakeDefault.Text = "Make Default"
        Me.chkMakeDefault.UseVisualStyleBackColor = False
        '
        'cbContactMethod
        '
        Me.cbContactMethod.BackColor = System.Drawing.SystemColors.Window
        Me.cbContactMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.cbContactMethod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbContactMethod.ForeColor = System.Drawing.SystemColors.WindowText
        Me.cbContactMethod.Location = New System.Drawing.Point(224, 264)
        Me.cbContactMethod.Name = "cbContactMethod"
        Me.cbContactMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cbContactMethod.Size = New System.Drawing.Size(169, 22)
        Me.cbContactMethod.Sorted = True
        Me.cbContactMethod.TabIndex = 8
        '
        'btnRemove
        '
        Me.btnRemove.BackColor = System.Drawing.SystemColors.Control
        Me.btnRemove.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnRemove.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRemove.Location = New System.Drawing.Point(201, 152)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnRemove.Size = New System.Drawing.Size(73, 25)
        Me.btnRemove.TabIndex = 4
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdd.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAdd.Location = New System.Drawing.Point(120, 152)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnAdd.Size = New System.Drawing.Size(73, 25)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'lstAccountsChosen
        '
        Me.lstAccountsChosen.BackColor = System.Drawing.SystemColors.Window
        Me.lstAccountsChosen.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAccountsChosen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAccountsChosen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAccountsChosen.ItemHeight = 14
        Me.lstAccountsChosen.Location = New System.Drawing.Point(8, 184)
        Me.lstAccountsChosen.Name = "lstAccountsChosen"
        Me.lstAccountsChosen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAccountsChosen.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstAccountsChosen.Size = New System.Drawing.Size(385, 46)
        Me.lstAccountsChosen.Sorted = True
        Me.lstAccountsChosen.TabIndex = 5
        '
        'lstAccounts
        '
        Me.lstAccounts.BackColor = System.Drawing.SystemColors.Window
        Me.lstAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstAccounts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstAccounts.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstAccounts.ItemHeight = 14
        Me.lstAccounts.Items.AddRange(New Object() {"lstAccounts"})
        Me.lstAccounts.Location = New System.Drawing.Point(8, 80)
        Me.lstAccounts.Name = "lstAccounts"
        Me.lstAccounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstAccounts.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstAccounts.Size = New System.Drawing.Size(385, 60)
        Me.lstAccounts.Sorted = True
        Me.lstAccounts.TabIndex = 2
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(208, 384)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.Size = New System.Drawing.Size(81, 25)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSave.Location = New System.Drawing.Point(104, 384)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSave.Size = New System.Drawing.Size(81, 25)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(298, 396)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVersion.Size = New System.Drawing.Size(98, 13)
        Me.lblVersion.TabIndex = 18
        Me.lblVersion.Text = "Version "
        '
        'lblEnterSearchName
        '
        Me.lblEnterSearchName.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterSearchName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterSearchName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterSearchName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterSearchName.Location = New System.Drawing.Point(8, 16)
        Me.lblEnterSearchName.Name = "lblEnterSearchName"
        Me.lblEnterSearchName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterSearchName.Size = New System.Drawing.Size(117, 17)
        Me.lblEnterSearchName.TabIndex = 17
        Me.lblEnterSearchName.Text = "Enter Name to search"
        '
        'lblChooseAccounts
        '
        Me.lblChooseAccounts.BackColor = System.Drawing.SystemColors.Control
        Me.lblChooseAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblChooseAccounts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChooseAccounts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblChooseAccounts.Location = New System.Drawing.Point(8, 64)
        Me.lblChooseAccounts.Name = "lblChooseAccounts"
        Me.lblChooseAccounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChooseAccounts.Size = New System.Drawing.Size(97, 17)
        Me.lblChooseAccounts.TabIndex = 16
        Me.lblChooseAccounts.Text = "Choose Accounts"
        '
        'lblSelectedAccounts
        '
        Me.lblSelectedAccounts.BackColor = System.Drawing.SystemColors.Control
        Me.lblSelectedAccounts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSelectedAccounts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedAccounts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSelectedAccounts.Location = New System.Drawing.Point(8, 168)
        Me.lblSelectedAccounts.Name = "lblSelectedAccounts"
        Me.lblSelectedAccounts.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSelectedAccounts.Size = New System.Drawing.Size(97, 17)
        Me.lblSelectedAccounts.TabIndex = 14
        Me.lblSelectedAccounts.Text = "Selected Accounts"
        '
        'lblContactMethod
        '
        Me.lblContactMethod.BackColor = System.Drawing.SystemColors.Control
        Me.lblContactMethod.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblContactMethod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactMethod.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblContactMethod.Location = New System.Drawing.Point(224, 248)
        Me.lblContactMethod.Name = "lblContactMethod"
        Me.lblContactMethod.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblContactMethod.Size = New System.Drawing.Size(89, 17)
        Me.lblContactMethod.TabIndex = 13
        Me.lblContactMethod.Text = "Contact Method"
        '
        'lblAttachments
        '
        Me.lblAttachments.BackColor = System.Drawing.SystemColors.Control
        Me.lblAttachments.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAttachments.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttachments.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblAttachments.Location = New System.Drawing.Point(8, 248)
        Me.lblAttachments.Name = "lblAttachments"
        Me.lblAttachments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAttachments.Size = New System.Drawing.Size(65, 17)
        Me.lblAttachments.TabIndex = 12
        Me.lblAttachments.Text = "Attachments"
        '
        'frmAddContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(402, 438)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtSearchPhrase)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnRemoveAttachment)
        Me.Controls.Add(Me.lstAttachments)
        Me.Controls.Add(Me.statusStrip)
        Me.Controls.Add(Me.chkMakeDefault)
        Me.Controls.Add(Me.cbContactMethod)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lstAccountsChosen)
        Me.Controls.Add(Me.lstAccounts)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.imgHelp)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblEnterSearchName)
        Me.Controls.Add(Me.lblChooseAccounts)
        Me.Controls.Add(Me.lblSelectedAccounts)
        Me.Controls.Add(Me.lblContactMethod)
        Me.Controls.Add(Me.lblAttachments)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(145, 133)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddContact"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add email to fenmeFen"
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents txtSearchPhrase As TextBox
    Public WithEvents btnSearch As Button
    Public WithEvents btnRemoveAttachment As Button
    Public WithEvents lstAttachments As ListBox
    Public WithEvents statusStrip As StatusStrip
    Public WithEvents chkMakeDefault As CheckBox
    Public WithEvents cbContactMethod As ComboBox
    Public WithEvents btnRemove As Button
    Public WithEvents btnAdd As Button
    Public WithEvents lstAccountsChosen As ListBox
    Public WithEvents lstAccounts As ListBox
    Public WithEvents btnCancel As Button
    Public WithEvents btnSave As Button
    Public WithEvents imgHelp As PictureBox
    Public WithEvents lblVersion As Label
    Public WithEvents lblEnterSearchName As Label
    Public WithEvents lblChooseAccounts As Label
    Public WithEvents lblSelectedAccounts As Label
    Public WithEvents lblContactMethod As Label
    Public WithEvents lblAttachments As Label
    Friend WithEvents statusBar As ToolStripStatusLabel
End Class
