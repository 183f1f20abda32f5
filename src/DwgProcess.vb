Partial Public Class DwgProcess
    Inherits System.Windows.Forms.Form

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DwgProcess))
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox6.Controls.Add(Me.PurEmp)
        Me.GroupBox6.Controls.Add(Me.PurZer)
        Me.GroupBox6.Controls.Add(Me.PurFlt)
        Me.GroupBox6.Controls.Add(Me.PurSta)
        Me.GroupBox6.Controls.Add(Me.PurLmn)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox6.Location = New System.Drawing.Point(555, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(104, 125)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Objects"
        '
        'PurEmp
        '
        Me.PurEmp.AutoSize = True
        Me.PurEmp.BackColor = System.Drawing.SystemColors.Control
        Me.PurEmp.Location = New System.Drawing.Point(10, 16)
        Me.PurEmp.Name = "PurEmp"
        Me.PurEmp.Size = New System.Drawing.Size(79, 17)
        Me.PurEmp.TabIndex = 28
        Me.PurEmp.Text = "Empty Text"
        Me.PurEmp.UseVisualStyleBackColor = True
        '
        'PurZer
        '
        Me.PurZer.AutoSize = True
        Me.PurZer.BackColor = System.Drawing.SystemColors.Control
        Me.PurZer.Location = New System.Drawing.Point(10, 36)
        Me.PurZer.Name = "PurZer"
        Me.PurZer.Size = New System.Drawing.Size(84, 17)
        Me.PurZer.TabIndex = 29
        Me.PurZer.Text = "Zero Length"
        Me.PurZer.UseVisualStyleBackColor = True
        '
        'PurFlt
        '
        Me.PurFlt.AutoSize = True
        Me.PurFlt.BackColor = System.Drawing.SystemColors.Control
        Me.PurFlt.Location = New System.Drawing.Point(10, 56)
        Me.PurFlt.Name = "PurFlt"
        Me.PurFlt.Size = New System.Drawing.Size(82, 17)
        Me.PurFlt.TabIndex = 30
        Me.PurFlt.Text = "Layer Filters"
        Me.PurFlt.UseVisualStyleBackColor = True
        '
        'PurSta
        '
        Me.PurSta.AutoSize = True
        Me.PurSta.BackColor = System.Drawing.SystemColors.Control
        Me.PurSta.Location = New System.Drawing.Point(10, 76)
        Me.PurSta.Name = "PurSta"
        Me.PurSta.Size = New System.Drawing.Size(85, 17)
        Me.PurSta.TabIndex = 31
        Me.PurSta.Text = "Layer States"
        Me.PurSta.UseVisualStyleBackColor = True
        '
        'PurLmn
        '
        Me.PurLmn.AutoSize = True
        Me.PurLmn.BackColor = System.Drawing.SystemColors.Control
        Me.PurLmn.Location = New System.Drawing.Point(10, 96)
        Me.PurLmn.Name = "PurLmn"
        Me.PurLmn.Size = New System.Drawing.Size(89, 17)
        Me.PurLmn.TabIndex = 32
        Me.PurLmn.Text = "LMAN States"
        Me.PurLmn.UseVisualStyleBackColor = True
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.SystemColors.Control
        Me.Frame8.Controls.Add(Me.PurBla)
        Me.Frame8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Frame8.Location = New System.Drawing.Point(555, 131)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.Size = New System.Drawing.Size(104, 185)
        Me.Frame8.TabIndex = 46
        Me.Frame8.TabStop = False
        Me.Frame8.Text = "Correct"
        '
        'PurBla
        '
        Me.PurBla.AutoSize = True
        Me.PurBla.BackColor = System.Drawing.SystemColors.Control
        Me.PurBla.Location = New System.Drawing.Point(6, 16)
        Me.PurBla.Name = "PurBla"
        Me.PurBla.Size = New System.Drawing.Size(83, 17)
        Me.PurBla.TabIndex = 34
        Me.PurBla.Text = "Blank Block"
        Me.PurBla.UseVisualStyleBackColor = True
        '
        '_Redefine
        '
        Me._Redefine.Controls.Add(Me.RedGrd)
        Me._Redefine.Controls.Add(Me.RedBar)
        Me._Redefine.Location = New System.Drawing.Point(4, 25)
        Me._Redefine.Name = "_Redefine"
        Me._Redefine.Size = New System.Drawing.Size(662, 322)
        Me._Redefine.TabIndex = 12
        Me._Redefine.Text = "Redefine"
        Me._Redefine.UseVisualStyleBackColor = True
        '
        'RedGrd
        '
        Me.RedGrd.AllowUserToAddRows = False
        Me.RedGrd.AllowUserToDeleteRows = False
        Me.RedGrd.AllowUserToResizeRows = False
        Me.RedGrd.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.RedGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RedGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.RedGrd.ColumnHeadersHeight = 20
        Me.RedGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RedBlk, Me.RedFil})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RedGrd.DefaultCellStyle = DataGridViewCellStyle8
        Me.RedGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RedGrd.Location = New System.Drawing.Point(0, 25)
        Me.RedGrd.Name = "RedGrd"
        Me.RedGrd.RowHeadersVisible = False
        Me.RedGrd.Size = New System.Drawing.Size(662, 297)
        Me.RedGrd.TabIndex = 5
        '
        'RedBlk
        '
        Me.RedBlk.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.RedBlk.HeaderText = "Block"
        Me.RedBlk.Name = "RedBlk"
        Me.RedBlk.Width = 56
        '
        'RedFil
        '
        Me.RedFil.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RedFil.HeaderText = "File"
        Me.RedFil.Name = "RedFil"
        '
        'RedBar
        '
        Me.RedBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.RedBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RedNew, Me.RedAdd, Me.ToolStripSeparator8, Me.RedIns})
        Me.RedBar.Location = New System.Drawing.Point(0, 0)
        Me.RedBar.Name = "RedBar"
        Me.RedBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.RedBar.Size = New System.Drawing.Size(662, 25)
        Me.RedBar.TabIndex = 6
        '
        'RedNew
        '
        Me.RedNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RedNew.Image = CType(resources.GetObject("RedNew.Image"), System.Drawing.Image)
        Me.RedNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RedNew.ImageTransparentColor = System.Drawing.Color.White
        Me.RedNew.Name = "RedNew"
        Me.RedNew.Size = New System.Drawing.Size(23, 22)
        Me.RedNew.Text = "Clear List"
        '
        'RedAdd
        '
        Me.RedAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RedAdd.Image = CType(resources.GetObject("RedAdd.Image"), System.Drawing.Image)
        Me.RedAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RedAdd.ImageTransparentColor = System.Drawing.Color.White
        Me.RedAdd.Name = "RedAdd"
        Me.RedAdd.Size = New System.Drawing.Size(23, 22)
        Me.RedAdd.Text = "Add Files"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'RedIns
        '
        Me.RedIns.CheckOnClick = True
        Me.RedIns.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.RedIns.Image = CType(resources.GetObject("RedIns.Image"), System.Drawing.Image)
        Me.RedIns.ImageTransparentColor = System.Drawing.Color.White
        Me.RedIns.Name = "RedIns"
        Me.RedIns.Size = New System.Drawing.Size(23, 22)
        Me.RedIns.Text = "Reinsert / Sync Attributes"
        '
        '_Rename
        '
        Me._Rename.Controls.Add(Me.RenameLayout)
        Me._Rename.Location = New System.Drawing.Point(4, 25)
        Me._Rename.Name = "_Rename"
        Me._Rename.Size = New System.Drawing.Size(662, 322)
        Me._Rename.TabIndex = 6
        Me._Rename.Text = "Rename"
        Me._Rename.UseVisualStyleBackColor = True
        '
        'RenameLayout
        '
        Me.RenameLayout.ColumnCount = 6
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.RenameLayout.Controls.Add(Me.RenAdd, 0, 1)
        Me.RenameLayout.Controls.Add(Me.RenGrd, 0, 0)
        Me.RenameLayout.Controls.Add(Me.RenSav, 4, 1)
        Me.RenameLayout.Controls.Add(Me.RenDel, 1, 1)
        Me.RenameLayout.Controls.Add(Me.RenSel, 2, 1)
        Me.RenameLayout.Controls.Add(Me.RenLod, 3, 1)
        Me.RenameLayout.Controls.Add(Me.RenClr, 5, 1)
        Me.RenameLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenameLayout.Location = New System.Drawing.Point(0, 0)
        Me.RenameLayout.Name = "RenameLayout"
        Me.RenameLayout.RowCount = 2
        Me.RenameLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RenameLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.RenameLayout.Size = New System.Drawing.Size(662, 322)
        Me.RenameLayout.TabIndex = 0
        '
        'RenAdd
        '
        Me.RenAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenAdd.Location = New System.Drawing.Point(3, 296)
        Me.RenAdd.Name = "RenAdd"
        Me.RenAdd.Size = New System.Drawing.Size(104, 23)
        Me.RenAdd.TabIndex = 3
        Me.RenAdd.Text = "Add"
        Me.RenAdd.UseVisualStyleBackColor = True
        '
        'RenGrd
        '
        Me.RenGrd.AllowUserToAddRows = False
        Me.RenGrd.AllowUserToDeleteRows = False
        Me.RenGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RenGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.RenGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RenGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Object, Me._OldName, Me._NewName})
        Me.RenameLayout.SetColumnSpan(Me.RenGrd, 6)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RenGrd.DefaultCellStyle = DataGridViewCellStyle10
        Me.RenGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenGrd.Location = New System.Drawing.Point(3, 3)
        Me.RenGrd.Name = "RenGrd"
        Me.RenGrd.RowHeadersVisible = False
        Me.RenGrd.Size = New System.Drawing.Size(656, 287)
        Me.RenGrd.TabIndex = 2
        '
        '_Object
        '
        Me._Object.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me._Object.HeaderText = "Object"
        Me._Object.Items.AddRange(New Object() {"Block", "DimStyle", "Group", "Layer", "Layout", "Linetype", "TextStyle", "UCS", "View"})
        Me._Object.Name = "_Object"
        Me._Object.Width = 80
        '
        '_OldName
        '
        Me._OldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me._OldName.HeaderText = "Old Name"
        Me._OldName.Name = "_OldName"
        Me._OldName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me._OldName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        '_NewName
        '
        Me._NewName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me._NewName.HeaderText = "New Name"
        Me._NewName.Name = "_NewName"
        '
        'RenSav
        '
        Me.RenSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenSav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenSav.Location = New System.Drawing.Point(443, 296)
        Me.RenSav.Name = "RenSav"
        Me.RenSav.Size = New System.Drawing.Size(104, 23)
        Me.RenSav.TabIndex = 7
        Me.RenSav.Text = "Save ..."
        Me.RenSav.UseVisualStyleBackColor = True
        '
        'RenDel
        '
        Me.RenDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenDel.Location = New System.Drawing.Point(113, 296)
        Me.RenDel.Name = "RenDel"
        Me.RenDel.Size = New System.Drawing.Size(104, 23)
        Me.RenDel.TabIndex = 9
        Me.RenDel.Text = "Delete"
        Me.RenDel.UseVisualStyleBackColor = True
        '
        'RenSel
        '
        Me.RenSel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenSel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenSel.Location = New System.Drawing.Point(223, 296)
        Me.RenSel.Name = "RenSel"
        Me.RenSel.Size = New System.Drawing.Size(104, 23)
        Me.RenSel.TabIndex = 4
        Me.RenSel.Text = "Select ..."
        Me.RenSel.UseVisualStyleBackColor = True
        '
        'RenLod
        '
        Me.RenLod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenLod.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenLod.Location = New System.Drawing.Point(333, 296)
        Me.RenLod.Name = "RenLod"
        Me.RenLod.Size = New System.Drawing.Size(104, 23)
        Me.RenLod.TabIndex = 8
        Me.RenLod.Text = "Load ..."
        Me.RenLod.UseVisualStyleBackColor = True
        '
        'RenClr
        '
        Me.RenClr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RenClr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RenClr.Location = New System.Drawing.Point(553, 296)
        Me.RenClr.Name = "RenClr"
        Me.RenClr.Size = New System.Drawing.Size(106, 23)
        Me.RenClr.TabIndex = 5
        Me.RenClr.Text = "Clear"
        Me.RenClr.UseVisualStyleBackColor = True
        '
        '_Repath
        '
        Me._Repath.Controls.Add(Me.RepathLayout)
        Me._Repath.Location = New System.Drawing.Point(4, 25)
        Me._Repath.Name = "_Repath"
        Me._Repath.Size = New System.Drawing.Size(662, 322)
        Me._Repath.TabIndex = 7
        Me._Repath.Text = "Repath"
        Me._Repath.UseVisualStyleBackColor = True
        '
        'RepathLayout
        '
        Me.RepathLayout.ColumnCount = 5
        Me.RepathLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RepathLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RepathLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RepathLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RepathLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.RepathLayout.Controls.Add(Me.RepathRowAdd, 0, 1)
        Me.RepathLayout.Controls.Add(Me.RepathPrcGrd, 0, 0)
        Me.RepathLayout.Controls.Add(Me.RepathFilSav, 3, 1)
        Me.RepathLayout.Controls.Add(Me.RepathRowDel, 1, 1)
        Me.RepathLayout.Controls.Add(Me.RepathFilLod, 2, 1)
        Me.RepathLayout.Controls.Add(Me.RepathRowClr, 4, 1)
        Me.RepathLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathLayout.Location = New System.Drawing.Point(0, 0)
        Me.RepathLayout.Name = "RepathLayout"
        Me.RepathLayout.RowCount = 2
        Me.RepathLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.RepathLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.RepathLayout.Size = New System.Drawing.Size(662, 322)
        Me.RepathLayout.TabIndex = 1
        '
        'RepathRowAdd
        '
        Me.RepathRowAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathRowAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepathRowAdd.Location = New System.Drawing.Point(3, 296)
        Me.RepathRowAdd.Name = "RepathRowAdd"
        Me.RepathRowAdd.Size = New System.Drawing.Size(126, 23)
        Me.RepathRowAdd.TabIndex = 3
        Me.RepathRowAdd.Text = "Add"
        Me.RepathRowAdd.UseVisualStyleBackColor = True
        '
        'RepathPrcGrd
        '
        Me.RepathPrcGrd.AllowUserToAddRows = False
        Me.RepathPrcGrd.AllowUserToDeleteRows = False
        Me.RepathPrcGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RepathPrcGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.RepathPrcGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RepathPrcGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._RepathObject, Me._RepathMatch, Me._RepathFind, Me._RepathReplace})
        Me.RepathLayout.SetColumnSpan(Me.RepathPrcGrd, 5)
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RepathPrcGrd.DefaultCellStyle = DataGridViewCellStyle12
        Me.RepathPrcGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathPrcGrd.Location = New System.Drawing.Point(3, 3)
        Me.RepathPrcGrd.Name = "RepathPrcGrd"
        Me.RepathPrcGrd.RowHeadersVisible = False
        Me.RepathPrcGrd.Size = New System.Drawing.Size(656, 287)
        Me.RepathPrcGrd.TabIndex = 2
        '
        '_RepathObject
        '
        Me._RepathObject.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me._RepathObject.HeaderText = "Object"
        Me._RepathObject.Items.AddRange(New Object() {"Xref", "Image", "Style", "Shape"})
        Me._RepathObject.Name = "_RepathObject"
        Me._RepathObject.Width = 80
        '
        '_RepathMatch
        '
        Me._RepathMatch.HeaderText = "Match"
        Me._RepathMatch.Items.AddRange(New Object() {"Whole", "Left", "Mid", "Right"})
        Me._RepathMatch.Name = "_RepathMatch"
        Me._RepathMatch.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me._RepathMatch.Width = 80
        '
        '_RepathFind
        '
        Me._RepathFind.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me._RepathFind.HeaderText = "Find"
        Me._RepathFind.Name = "_RepathFind"
        '
        '_RepathReplace
        '
        Me._RepathReplace.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me._RepathReplace.HeaderText = "Replacement"
        Me._RepathReplace.Name = "_RepathReplace"
        '
        'RepathFilSav
        '
        Me.RepathFilSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathFilSav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepathFilSav.Location = New System.Drawing.Point(399, 296)
        Me.RepathFilSav.Name = "RepathFilSav"
        Me.RepathFilSav.Size = New System.Drawing.Size(126, 23)
        Me.RepathFilSav.TabIndex = 7
        Me.RepathFilSav.Text = "Save ..."
        Me.RepathFilSav.UseVisualStyleBackColor = True
        '
        'RepathRowDel
        '
        Me.RepathRowDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathRowDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepathRowDel.Location = New System.Drawing.Point(135, 296)
        Me.RepathRowDel.Name = "RepathRowDel"
        Me.RepathRowDel.Size = New System.Drawing.Size(126, 23)
        Me.RepathRowDel.TabIndex = 9
        Me.RepathRowDel.Text = "Delete"
        Me.RepathRowDel.UseVisualStyleBackColor = True
        '
        'RepathFilLod
        '
        Me.RepathFilLod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathFilLod.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepathFilLod.Location = New System.Drawing.Point(267, 296)
        Me.RepathFilLod.Name = "RepathFilLod"
        Me.RepathFilLod.Size = New System.Drawing.Size(126, 23)
        Me.RepathFilLod.TabIndex = 8
        Me.RepathFilLod.Text = "Load ..."
        Me.RepathFilLod.UseVisualStyleBackColor = True
        '
        'RepathRowClr
        '
        Me.RepathRowClr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RepathRowClr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepathRowClr.Location = New System.Drawing.Point(531, 296)
        Me.RepathRowClr.Name = "RepathRowClr"
        Me.RepathRowClr.Size = New System.Drawing.Size(128, 23)
        Me.RepathRowClr.TabIndex = 5
        Me.RepathRowClr.Text = "Clear"
        Me.RepathRowClr.UseVisualStyleBackColor = True
        '
        '_Replace
        '
        Me._Replace.Controls.Add(Me.ReplaceLayout)
        Me._Replace.Location = New System.Drawing.Point(4, 25)
        Me._Replace.Name = "_Replace"
        Me._Replace.Size = New System.Drawing.Size(662, 322)
        Me._Replace.TabIndex = 5
        Me._Replace.Text = "Replace"
        Me._Replace.UseVisualStyleBackColor = True
        '
        'ReplaceLayout
        '
        Me.ReplaceLayout.ColumnCount = 2
        Me.ReplaceLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.91103!))
        Me.ReplaceLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.08897!))
        Me.ReplaceLayout.Controls.Add(Me.GroupBox12, 1, 2)
        Me.ReplaceLayout.Controls.Add(Me.GroupBox9, 0, 0)
        Me.ReplaceLayout.Controls.Add(Me.GroupBox10, 1, 0)
        Me.ReplaceLayout.Controls.Add(Me.GroupBox11, 1, 1)
        Me.ReplaceLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceLayout.Location = New System.Drawing.Point(0, 0)
        Me.ReplaceLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceLayout.Name = "ReplaceLayout"
        Me.ReplaceLayout.RowCount = 3
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ReplaceLayout.Size = New System.Drawing.Size(662, 322)
        Me.ReplaceLayout.TabIndex = 4
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.ReplaceRepGrd)
        Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox12.Location = New System.Drawing.Point(167, 190)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(6, 3, 6, 6)
        Me.GroupBox12.Size = New System.Drawing.Size(492, 129)
        Me.GroupBox12.TabIndex = 3
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Replace"
        '
        'ReplaceRepGrd
        '
        Me.ReplaceRepGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReplaceRepGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.ReplaceRepGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReplaceRepGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewComboBoxColumn1, Me.DataGridViewComboBoxColumn2, Me.DataGridViewTextBoxColumn1})
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReplaceRepGrd.DefaultCellStyle = DataGridViewCellStyle14
        Me.ReplaceRepGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceRepGrd.Location = New System.Drawing.Point(6, 16)
        Me.ReplaceRepGrd.Name = "ReplaceRepGrd"
        Me.ReplaceRepGrd.RowHeadersWidth = 24
        Me.ReplaceRepGrd.Size = New System.Drawing.Size(480, 107)
        Me.ReplaceRepGrd.TabIndex = 3
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewComboBoxColumn1.HeaderText = "Field"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Width = 120
        '
        'DataGridViewComboBoxColumn2
        '
        Me.DataGridViewComboBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewComboBoxColumn2.HeaderText = "Operator"
        Me.DataGridViewComboBoxColumn2.Name = "DataGridViewComboBoxColumn2"
        Me.DataGridViewComboBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn1.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ReplacePrcLst)
        Me.GroupBox9.Controls.Add(Me.AssignLayout)
        Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(6, 3, 6, 6)
        Me.ReplaceLayout.SetRowSpan(Me.GroupBox9, 3)
        Me.GroupBox9.Size = New System.Drawing.Size(158, 316)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Assignments"
        '
        'ReplacePrcLst
        '
        Me.ReplacePrcLst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplacePrcLst.FormattingEnabled = True
        Me.ReplacePrcLst.Location = New System.Drawing.Point(6, 16)
        Me.ReplacePrcLst.Name = "ReplacePrcLst"
        Me.ReplacePrcLst.Size = New System.Drawing.Size(146, 248)
        Me.ReplacePrcLst.TabIndex = 0
        '
        'AssignLayout
        '
        Me.AssignLayout.AutoSize = True
        Me.AssignLayout.ColumnCount = 3
        Me.AssignLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AssignLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AssignLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.AssignLayout.Controls.Add(Me.ReplaceLoad, 0, 1)
        Me.AssignLayout.Controls.Add(Me.ReplaceSave, 0, 1)
        Me.AssignLayout.Controls.Add(Me.ReplaceSort, 0, 1)
        Me.AssignLayout.Controls.Add(Me.ReplaceAdd, 0, 0)
        Me.AssignLayout.Controls.Add(Me.ReplaceDelete, 1, 0)
        Me.AssignLayout.Controls.Add(Me.ReplaceClear, 2, 0)
        Me.AssignLayout.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.AssignLayout.Location = New System.Drawing.Point(6, 264)
        Me.AssignLayout.Name = "AssignLayout"
        Me.AssignLayout.RowCount = 2
        Me.AssignLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.AssignLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.AssignLayout.Size = New System.Drawing.Size(146, 46)
        Me.AssignLayout.TabIndex = 1
        '
        'ReplaceLoad
        '
        Me.ReplaceLoad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceLoad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceLoad.Location = New System.Drawing.Point(0, 23)
        Me.ReplaceLoad.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceLoad.Name = "ReplaceLoad"
        Me.ReplaceLoad.Size = New System.Drawing.Size(48, 23)
        Me.ReplaceLoad.TabIndex = 4
        Me.ReplaceLoad.Text = "Load"
        Me.ReplaceLoad.UseVisualStyleBackColor = True
        '
        'ReplaceSave
        '
        Me.ReplaceSave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceSave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceSave.Location = New System.Drawing.Point(48, 23)
        Me.ReplaceSave.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceSave.Name = "ReplaceSave"
        Me.ReplaceSave.Size = New System.Drawing.Size(48, 23)
        Me.ReplaceSave.TabIndex = 5
        Me.ReplaceSave.Text = "Save"
        Me.ReplaceSave.UseVisualStyleBackColor = True
        '
        'ReplaceSort
        '
        Me.ReplaceSort.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceSort.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceSort.Location = New System.Drawing.Point(96, 23)
        Me.ReplaceSort.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceSort.Name = "ReplaceSort"
        Me.ReplaceSort.Size = New System.Drawing.Size(50, 23)
        Me.ReplaceSort.TabIndex = 6
        Me.ReplaceSort.Text = "Sort"
        Me.ReplaceSort.UseVisualStyleBackColor = True
        '
        'ReplaceAdd
        '
        Me.ReplaceAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceAdd.Location = New System.Drawing.Point(0, 0)
        Me.ReplaceAdd.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceAdd.Name = "ReplaceAdd"
        Me.ReplaceAdd.Size = New System.Drawing.Size(48, 23)
        Me.ReplaceAdd.TabIndex = 1
        Me.ReplaceAdd.Text = "Add"
        Me.ReplaceAdd.UseVisualStyleBackColor = True
        '
        'ReplaceDelete
        '
        Me.ReplaceDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceDelete.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceDelete.Location = New System.Drawing.Point(48, 0)
        Me.ReplaceDelete.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceDelete.Name = "ReplaceDelete"
        Me.ReplaceDelete.Size = New System.Drawing.Size(48, 23)
        Me.ReplaceDelete.TabIndex = 2
        Me.ReplaceDelete.Text = "Delete"
        Me.ReplaceDelete.UseVisualStyleBackColor = True
        '
        'ReplaceClear
        '
        Me.ReplaceClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceClear.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ReplaceClear.Location = New System.Drawing.Point(96, 0)
        Me.ReplaceClear.Margin = New System.Windows.Forms.Padding(0)
        Me.ReplaceClear.Name = "ReplaceClear"
        Me.ReplaceClear.Size = New System.Drawing.Size(50, 23)
        Me.ReplaceClear.TabIndex = 3
        Me.ReplaceClear.Text = "Clear"
        Me.ReplaceClear.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RepObjTyp)
        Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox10.Location = New System.Drawing.Point(167, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(6, 3, 6, 3)
        Me.GroupBox10.Size = New System.Drawing.Size(492, 47)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Object Type"
        '
        'RepObjTyp
        '
        Me.RepObjTyp.Dock = System.Windows.Forms.DockStyle.Top
        Me.RepObjTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RepObjTyp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.RepObjTyp.FormattingEnabled = True
        Me.RepObjTyp.Items.AddRange(New Object() {"*", "Obj2dPolyline", "Obj3dPolyline", "Obj3dSolid", "ObjArc", "ObjAttribute", "ObjBlockReference", "ObjCircle", "ObjDimension", "ObjEllipse", "ObjFace", "ObjHatch", "ObjLeader", "ObjLine", "ObjMLeader", "ObjMline", "ObjMText", "ObjPoint", "ObjPolyline", "ObjRasterImage", "ObjRay", "ObjRegion", "ObjSolid", "ObjSpline", "ObjText", "ObjXline"})
        Me.RepObjTyp.Location = New System.Drawing.Point(6, 16)
        Me.RepObjTyp.Name = "RepObjTyp"
        Me.RepObjTyp.Size = New System.Drawing.Size(480, 21)
        Me.RepObjTyp.Sorted = True
        Me.RepObjTyp.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ReplaceFndGrd)
        Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox11.Location = New System.Drawing.Point(167, 56)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(6, 3, 6, 6)
        Me.GroupBox11.Size = New System.Drawing.Size(492, 128)
        Me.GroupBox11.TabIndex = 2
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Find"
        '
        'ReplaceFndGrd
        '
        Me.ReplaceFndGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ReplaceFndGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.ReplaceFndGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ReplaceFndGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me._Field, Me._Operator, Me._Value})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ReplaceFndGrd.DefaultCellStyle = DataGridViewCellStyle16
        Me.ReplaceFndGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReplaceFndGrd.Location = New System.Drawing.Point(6, 16)
        Me.ReplaceFndGrd.Name = "ReplaceFndGrd"
        Me.ReplaceFndGrd.RowHeadersWidth = 24
        Me.ReplaceFndGrd.Size = New System.Drawing.Size(480, 106)
        Me.ReplaceFndGrd.TabIndex = 2
        '
        '_Field
        '
        Me._Field.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._Field.HeaderText = "Field"
        Me._Field.Name = "_Field"
        Me._Field.Width = 120
        '
        '_Operator
        '
        Me._Operator.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me._Operator.HeaderText = "Operator"
        Me._Operator.Name = "_Operator"
        Me._Operator.Width = 60
        '
        '_Value
        '
        Me._Value.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me._Value.HeaderText = "Value"
        Me._Value.Name = "_Value"
        '
        '_SetVar
        '
        Me._SetVar.Controls.Add(Me.VarGrd)
        Me._SetVar.Controls.Add(Me.VarBar)
        Me._SetVar.Location = New System.Drawing.Point(4, 25)
        Me._SetVar.Name = "_SetVar"
        Me._SetVar.Size = New System.Drawing.Size(662, 322)
        Me._SetVar.TabIndex = 13
        Me._SetVar.Text = "SetVar"
        Me._SetVar.UseVisualStyleBackColor = True
        '
        'VarGrd
        '
        Me.VarGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VarGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.VarGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VarGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VarNam, Me.VarVal})
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.VarGrd.DefaultCellStyle = DataGridViewCellStyle18
        Me.VarGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VarGrd.Location = New System.Drawing.Point(0, 0)
        Me.VarGrd.Name = "VarGrd"
        Me.VarGrd.RowHeadersWidth = 24
        Me.VarGrd.Size = New System.Drawing.Size(639, 322)
        Me.VarGrd.TabIndex = 39
        '
        'VarNam
        '
        Me.VarNam.HeaderText = "Variable"
        Me.VarNam.Name = "VarNam"
        Me.VarNam.Width = 151
        '
        'VarVal
        '
        Me.VarVal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.VarVal.HeaderText = "Set To Value"
        Me.VarVal.Name = "VarVal"
        '
        'VarBar
        '
        Me.VarBar.Dock = System.Windows.Forms.DockStyle.Right
        Me.VarBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.VarBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VarNew, Me.VarLod, Me.VarSav, Me.ToolStripSeparator7, Me.VarGet, Me.ToolStripSeparator5, Me.VarAdd, Me.VarDel, Me.ToolStripSeparator6, Me.VarPrt})
        Me.VarBar.Location = New System.Drawing.Point(639, 0)
        Me.VarBar.Name = "VarBar"
        Me.VarBar.Padding = New System.Windows.Forms.Padding(0)
        Me.VarBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.VarBar.Size = New System.Drawing.Size(23, 322)
        Me.VarBar.TabIndex = 40
        '
        'VarNew
        '
        Me.VarNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarNew.Image = CType(resources.GetObject("VarNew.Image"), System.Drawing.Image)
        Me.VarNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarNew.ImageTransparentColor = System.Drawing.Color.White
        Me.VarNew.Name = "VarNew"
        Me.VarNew.Size = New System.Drawing.Size(22, 20)
        Me.VarNew.Text = "Clear Grid"
        '
        'VarLod
        '
        Me.VarLod.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarLod.Image = CType(resources.GetObject("VarLod.Image"), System.Drawing.Image)
        Me.VarLod.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarLod.ImageTransparentColor = System.Drawing.Color.White
        Me.VarLod.Name = "VarLod"
        Me.VarLod.Size = New System.Drawing.Size(22, 20)
        Me.VarLod.Text = "Load Settings ..."
        '
        'VarSav
        '
        Me.VarSav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarSav.Image = CType(resources.GetObject("VarSav.Image"), System.Drawing.Image)
        Me.VarSav.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarSav.ImageTransparentColor = System.Drawing.Color.White
        Me.VarSav.Name = "VarSav"
        Me.VarSav.Size = New System.Drawing.Size(22, 20)
        Me.VarSav.Text = "Save Settings ..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(22, 6)
        '
        'VarGet
        '
        Me.VarGet.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarGet.Image = CType(resources.GetObject("VarGet.Image"), System.Drawing.Image)
        Me.VarGet.ImageTransparentColor = System.Drawing.Color.White
        Me.VarGet.Name = "VarGet"
        Me.VarGet.Size = New System.Drawing.Size(22, 20)
        Me.VarGet.Text = "Get Currrent Value"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(22, 6)
        '
        'VarAdd
        '
        Me.VarAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarAdd.Image = CType(resources.GetObject("VarAdd.Image"), System.Drawing.Image)
        Me.VarAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarAdd.ImageTransparentColor = System.Drawing.Color.White
        Me.VarAdd.Name = "VarAdd"
        Me.VarAdd.Size = New System.Drawing.Size(22, 20)
        Me.VarAdd.Text = "Row Add"
        '
        'VarDel
        '
        Me.VarDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarDel.Image = CType(resources.GetObject("VarDel.Image"), System.Drawing.Image)
        Me.VarDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarDel.ImageTransparentColor = System.Drawing.Color.White
        Me.VarDel.Name = "VarDel"
        Me.VarDel.Size = New System.Drawing.Size(22, 20)
        Me.VarDel.Text = "Row Delete"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(22, 6)
        '
        'VarPrt
        '
        Me.VarPrt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.VarPrt.Image = CType(resources.GetObject("VarPrt.Image"), System.Drawing.Image)
        Me.VarPrt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VarPrt.ImageTransparentColor = System.Drawing.Color.White
        Me.VarPrt.Name = "VarPrt"
        Me.VarPrt.Size = New System.Drawing.Size(22, 20)
        Me.VarPrt.Text = "Print"
        '
        '_States
        '
        Me._States.Controls.Add(Me.StaGrd)
        Me._States.Controls.Add(Me.StaBar)
        Me._States.Location = New System.Drawing.Point(4, 25)
        Me._States.Name = "_States"
        Me._States.Size = New System.Drawing.Size(662, 322)
        Me._States.TabIndex = 11
        Me._States.Text = "States"
        Me._States.UseVisualStyleBackColor = True
        '
        'StaGrd
        '
        Me.StaGrd.AllowUserToAddRows = False
        Me.StaGrd.AllowUserToDeleteRows = False
        Me.StaGrd.AllowUserToResizeColumns = False
        Me.StaGrd.AllowUserToResizeRows = False
        Me.StaGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub
End Class
