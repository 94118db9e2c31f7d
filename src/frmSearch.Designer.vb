<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSearch
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents btnOK As System.Windows.Forms.Button
	Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents lstBCC As System.Windows.Forms.ListBox
	Public WithEvents lstCC As System.Windows.Forms.ListBox
	Public WithEvents lstTo As System.Windows.Forms.ListBox
	Public WithEvents btnBCC As System.Windows.Forms.Button
	Public WithEvents btnCC As System.Windows.Forms.Button
	Public WithEvents btnTo As System.Windows.Forms.Button
	Public WithEvents btnSearch As System.Windows.Forms.Button
	Public WithEvents txtSearchPhrase As System.Windows.Forms.TextBox
	Public WithEvents imgHelp As System.Windows.Forms.PictureBox
	Public WithEvents lblVersion As System.Windows.Forms.Label
	Public WithEvents lblEnterSearchName As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.imgHelp = New System.Windows.Forms.PictureBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.lstBCC = New System.Windows.Forms.ListBox()
        Me.lstCC = New System.Windows.Forms.ListBox()
        Me.lstTo = New System.Windows.Forms.ListBox()
        Me.btnBCC = New System.Windows.Forms.Button()
        Me.btnCC = New System.Windows.Forms.Button()
        Me.btnTo = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtSearchPhrase = New System.Windows.Forms.TextBox()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblEnterSearchName = New System.Windows.Forms.Label()
        Me.searchGrid = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.searchGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgHelp
        '
        Me.imgHelp.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgHelp.Image = Global.fendaZa.My.Resources.Resources.help_and_support_icon
        Me.imgHelp.Location = New System.Drawing.Point(581, 3)
        Me.imgHelp.Name = "imgHelp"
        Me.imgHelp.Size = New System.Drawing.Size(55, 21)
        Me.imgHelp.TabIndex = 10
        Me.imgHelp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.imgHelp, "Click to access Help")
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.Control
        Me.btnOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnOK.Location = New System.Drawing.Point(227, 280)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnOK.Size = New System.Drawing.Size(81, 25)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCancel.Location = New System.Drawing.Point(331, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCancel.Size = New System.Drawing.Size(81, 25)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lstBCC
        '
        Me.lstBCC.BackColor = System.Drawing.SystemColors.Window
        Me.lstBCC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstBCC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBCC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstBCC.ItemHeight = 14
        Me.lstBCC.Location = New System.Drawing.Point(384, 200)
        Me.lstBCC.Name = "lstBCC"
        Me.lstBCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstBCC.Size = New System.Drawing.Size(241, 60)
        Me.lstBCC.TabIndex = 7
        '
        'lstCC
        '
        Me.lstCC.BackColor = System.Drawing.SystemColors.Window
        Me.lstCC.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstCC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstCC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstCC.ItemHeight = 14
        Me.lstCC.Location = New System.Drawing.Point(384, 128)
        Me.lstCC.Name = "lstCC"
        Me.lstCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstCC.Size = New System.Drawing.Size(241, 60)
        Me.lstCC.TabIndex = 5
        '
        'lstTo
        '
        Me.lstTo.BackColor = System.Drawing.SystemColors.Window
        Me.lstTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstTo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstTo.ItemHeight = 14
        Me.lstTo.Location = New System.Drawing.Point(384, 56)
        Me.lstTo.Name = "lstTo"
        Me.lstTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstTo.Size = New System.Drawing.Size(241, 60)
        Me.lstTo.TabIndex = 3
        '
        'btnBCC
        '
        Me.btnBCC.BackColor = System.Drawing.SystemColors.Control
        Me.btnBCC.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnBCC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBCC.Location = New System.Drawing.Point(320, 200)
        Me.btnBCC.Name = "btnBCC"
        Me.btnBCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnBCC.Size = New System.Drawing.Size(57, 25)
        Me.btnBCC.TabIndex = 6
        Me.btnBCC.Text = "Bcc ->"
        Me.btnBCC.UseVisualStyleBackColor = False
        '
        'btnCC
        '
        Me.btnCC.BackColor = System.Drawing.SystemColors.Control
        Me.btnCC.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnCC.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCC.Location = New System.Drawing.Point(320, 128)
        Me.btnCC.Name = "btnCC"
        Me.btnCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnCC.Size = New System.Drawing.Size(57, 25)
        Me.btnCC.TabIndex = 4
        Me.btnCC.Text = "Cc ->"
        Me.btnCC.UseVisualStyleBackColor = False
        '
        'btnTo
        '
        Me.btnTo.BackColor = System.Drawing.SystemColors.Control
        Me.btnTo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnTo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTo.Location = New System.Drawing.Point(320, 56)
        Me.btnTo.Name = "btnTo"
        Me.btnTo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnTo.Size = New System.Drawing.Size(57, 25)
        Me.btnTo.TabIndex = 2
        Me.btnTo.Text = "To ->"
        Me.btnTo.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSearch.Location = New System.Drawing.Point(159, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSearch.Size = New System.Drawing.Size(65, 25)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.Text = "&Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtSearchPhrase
        '
        Me.txtSearchPhrase.AcceptsReturn = True
        Me.txtSearchPhrase.BackColor = System.Drawing.SystemColors.Window
        Me.txtSearchPhrase.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSearchPhrase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchPhrase.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSearchPhrase.Location = New System.Drawing.Point(8, 24)
        Me.txtSearchPhrase.MaxLength = 0
        Me.txtSearchPhrase.Name = "txtSearchPhrase"
        Me.txtSearchPhrase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSearchPhrase.Size = New System.Drawing.Size(145, 20)
        Me.txtSearchPhrase.TabIndex = 0
        '
        'lblVersion
        '
        Me.lblVersion.BackColor = System.Drawing.SystemColors.Control
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.Location = New System.Drawing.Point(508, 292)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblVersion.Size = New System.Drawing.Size(120, 13)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "Version "
        '
        'lblEnterSearchName
        '
        Me.lblEnterSearchName.BackColor = System.Drawing.SystemColors.Control
        Me.lblEnterSearchName.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblEnterSearchName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEnterSearchName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblEnterSearchName.Location = New System.Drawing.Point(8, 8)
        Me.lblEnterSearchName.Name = "lblEnterSearchName"
        Me.lblEnterSearchName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblEnterSearchName.Size = New System.Drawing.Size(191, 17)
        Me.lblEnterSearchName.TabIndex = 10
        Me.lblEnterSearchName.Text = "Enter name or email to search"
        '
        'searchGrid
        '
        Me.searchGrid.AllowUserToAddRows = False
        Me.searchGrid.AllowUserToDeleteRows = False
        Me.searchGrid.AllowUserToOrderColumns = True
        Me.searchGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.searchGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.searchGrid.Location = New System.Drawing.Point(8, 56)
        Me.searchGrid.MultiSelect = False
        Me.searchGrid.Name = "searchGrid"
        Me.searchGrid.RowHeadersVisible = False
        Me.searchGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.searchGrid.Size = New System.Drawing.Size(300, 210)
        Me.searchGrid.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 93
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Email"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 111
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Persona"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 93
        '
        'frmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(638, 318)
        Me.ControlBox = False
        Me.Controls.Add(Me.searchGrid)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lstBCC)
        Me.Controls.Add(Me.lstCC)
        Me.Controls.Add(Me.lstTo)
        Me.Controls.Add(Me.btnBCC)
        Me.Controls.Add(Me.btnCC)
        Me.Controls.Add(Me.btnTo)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtSearchPhrase)
        Me.Controls.Add(Me.imgHelp)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.lblEnterSearchName)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSearch"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Search fenmeFen"
        CType(Me.imgHelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.searchGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents searchGrid As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
#End Region 
End Class
