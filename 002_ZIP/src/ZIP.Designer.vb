Partial Class ZIP
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Extract1 As System.Windows.Forms.Button
	Public WithEvents Delete1 As System.Windows.Forms.Button
	Public WithEvents Add1 As System.Windows.Forms.Button
	Public WithEvents Select1 As System.Windows.Forms.Button
	Public WithEvents Save1 As System.Windows.Forms.Button
	Public WithEvents Exit1 As System.Windows.Forms.Button
	Public WithEvents List1 As System.Windows.Forms.ListBox

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ZIP))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Extract1 = New System.Windows.Forms.Button
        Me.Delete1 = New System.Windows.Forms.Button
        Me.Add1 = New System.Windows.Forms.Button
        Me.Select1 = New System.Windows.Forms.Button
        Me.Save1 = New System.Windows.Forms.Button
        Me.Exit1 = New System.Windows.Forms.Button
        Me.List1 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'Extract1
        '
        Me.Extract1.BackColor = System.Drawing.SystemColors.Control
        Me.Extract1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Extract1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Extract1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Extract1.Location = New System.Drawing.Point(328, 160)
        Me.Extract1.Name = "Extract1"
        Me.Extract1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Extract1.Size = New System.Drawing.Size(89, 33)
        Me.Extract1.TabIndex = 4
        Me.Extract1.Text = "Extract"
        Me.ToolTip1.SetToolTip(Me.Extract1, "Extract file(s) into archive")
        '
        'Delete1
        '
        Me.Delete1.BackColor = System.Drawing.SystemColors.Control
        Me.Delete1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Delete1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Delete1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Delete1.Location = New System.Drawing.Point(328, 120)
        Me.Delete1.Name = "Delete1"
        Me.Delete1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Delete1.Size = New System.Drawing.Size(89, 33)
        Me.Delete1.TabIndex = 3
        Me.Delete1.Text = "Delete"
        Me.ToolTip1.SetToolTip(Me.Delete1, "Delete file(s) from archive")
        '
        'Add1
        '
        Me.Add1.BackColor = System.Drawing.SystemColors.Control
        Me.Add1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Add1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Add1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Add1.Location = New System.Drawing.Point(328, 80)
        Me.Add1.Name = "Add1"
        Me.Add1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Add1.Size = New System.Drawing.Size(89, 33)
        Me.Add1.TabIndex = 2
        Me.Add1.Text = "Add"
        Me.ToolTip1.SetToolTip(Me.Add1, "Insert content of other archive")
        '
        'Select1
        '
        Me.Select1.BackColor = System.Drawing.SystemColors.Control
        Me.Select1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Select1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Select1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Select1.Location = New System.Drawing.Point(328, 24)
        Me.Select1.Name = "Select1"
        Me.Select1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Select1.Size = New System.Drawing.Size(89, 33)
        Me.Select1.TabIndex = 1
        Me.Select1.Text = "Load"
        Me.ToolTip1.SetToolTip(Me.Select1, "Select source archive")
        '
        'Save1
        '
        Me.Save1.BackColor = System.Drawing.SystemColors.Control
        Me.Save1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Save1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Save1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Save1.Location = New System.Drawing.Point(328, 200)
        Me.Save1.Name = "Save1"
        Me.Save1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Save1.Size = New System.Drawing.Size(89, 33)
        Me.Save1.TabIndex = 5
        Me.Save1.Text = "Save As"
        '
        'Exit1
        '
        Me.Exit1.BackColor = System.Drawing.SystemColors.Control
        Me.Exit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Exit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Exit1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Exit1.Location = New System.Drawing.Point(328, 256)
        Me.Exit1.Name = "Exit1"
        Me.Exit1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Exit1.Size = New System.Drawing.Size(89, 33)
        Me.Exit1.TabIndex = 6
        Me.Exit1.Text = "Exit"
        '
        'List1
        '
        Me.List1.BackColor = System.Drawing.SystemColors.Window
        Me.List1.Cursor = System.Windows.Forms.Cursors.Default
        Me.List1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.List1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.List1.Location = New System.Drawing.Point(16, 24)
        Me.List1.Name = "List1"
        Me.List1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.List1.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.List1.Size = New System.Drawing.Size(297, 264)
        Me.List1.TabIndex = 0
        '
        'ZIP
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(435, 313)
        Me.Controls.Add(Me.Save1)
        Me.Controls.Add(Me.Extract1)
        Me.Controls.Add(Me.Exit1)
        Me.Controls.Add(Me.Delete1)
        Me.Controls.Add(Me.Add1)
        Me.Controls.Add(Me.Select1)
        Me.Controls.Add(Me.List1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZIP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZIP manager"
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
