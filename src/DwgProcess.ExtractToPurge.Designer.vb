Partial Class DwgProcess
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DwgProcess))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ExtObj.Padding = New System.Windows.Forms.Padding(9, 3, 6, 6)
        Me.ExtObj.Size = New System.Drawing.Size(325, 59)
        Me.ExtObj.TabIndex = 58
        Me.ExtObj.TabStop = False
        Me.ExtObj.Text = "Extract Objects"
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.ExtTxt, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtTbl, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtMtx, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtLea, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtDim, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtAtt, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ExtMle, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(9, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(310, 37)
        Me.TableLayoutPanel1.TabIndex = 32
        '
        'ExtTxt
        '
        Me.ExtTxt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtTxt.AutoSize = True
        Me.ExtTxt.BackColor = System.Drawing.SystemColors.Control
        Me.ExtTxt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtTxt.Location = New System.Drawing.Point(0, 0)
        Me.ExtTxt.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtTxt.Name = "ExtTxt"
        Me.ExtTxt.Size = New System.Drawing.Size(53, 18)
        Me.ExtTxt.TabIndex = 24
        Me.ExtTxt.Text = "Text"
        Me.ExtTxt.UseVisualStyleBackColor = True
        '
        'ExtTbl
        '
        Me.ExtTbl.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtTbl.AutoSize = True
        Me.ExtTbl.BackColor = System.Drawing.SystemColors.Control
        Me.ExtTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtTbl.Location = New System.Drawing.Point(139, 18)
        Me.ExtTbl.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtTbl.Name = "ExtTbl"
        Me.ExtTbl.Size = New System.Drawing.Size(59, 18)
        Me.ExtTbl.TabIndex = 31
        Me.ExtTbl.Text = "Table"
        Me.ExtTbl.UseVisualStyleBackColor = True
        '
        'ExtMtx
        '
        Me.ExtMtx.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtMtx.AutoSize = True
        Me.ExtMtx.BackColor = System.Drawing.SystemColors.Control
        Me.ExtMtx.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtMtx.Location = New System.Drawing.Point(0, 18)
        Me.ExtMtx.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtMtx.Name = "ExtMtx"
        Me.ExtMtx.Size = New System.Drawing.Size(58, 18)
        Me.ExtMtx.TabIndex = 27
        Me.ExtMtx.Text = "Mtext"
        Me.ExtMtx.UseVisualStyleBackColor = True
        '
        'ExtLea
        '
        Me.ExtLea.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtLea.AutoSize = True
        Me.ExtLea.BackColor = System.Drawing.SystemColors.Control
        Me.ExtLea.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtLea.Location = New System.Drawing.Point(139, 0)
        Me.ExtLea.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtLea.Name = "ExtLea"
        Me.ExtLea.Size = New System.Drawing.Size(65, 18)
        Me.ExtLea.TabIndex = 28
        Me.ExtLea.Text = "Leader"
        Me.ExtLea.UseVisualStyleBackColor = True
        '
        'ExtDim
        '
        Me.ExtDim.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtDim.AutoSize = True
        Me.ExtDim.BackColor = System.Drawing.SystemColors.Control
        Me.ExtDim.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtDim.Location = New System.Drawing.Point(58, 18)
        Me.ExtDim.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtDim.Name = "ExtDim"
        Me.ExtDim.Size = New System.Drawing.Size(81, 18)
        Me.ExtDim.TabIndex = 25
        Me.ExtDim.Text = "Dimension"
        Me.ExtDim.UseVisualStyleBackColor = True
        '
        'ExtAtt
        '
        Me.ExtAtt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtAtt.AutoSize = True
        Me.ExtAtt.BackColor = System.Drawing.SystemColors.Control
        Me.ExtAtt.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtAtt.Location = New System.Drawing.Point(58, 0)
        Me.ExtAtt.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtAtt.Name = "ExtAtt"
        Me.ExtAtt.Size = New System.Drawing.Size(71, 18)
        Me.ExtAtt.TabIndex = 26
        Me.ExtAtt.Text = "Attribute"
        Me.ExtAtt.UseVisualStyleBackColor = True
        '
        'ExtMle
        '
        Me.ExtMle.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtMle.AutoSize = True
        Me.ExtMle.BackColor = System.Drawing.SystemColors.Control
        Me.ExtMle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtMle.Location = New System.Drawing.Point(204, 0)
        Me.ExtMle.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtMle.Name = "ExtMle"
        Me.ExtMle.Size = New System.Drawing.Size(74, 18)
        Me.ExtMle.TabIndex = 32
        Me.ExtMle.Text = "MLeader"
        Me.ExtMle.UseVisualStyleBackColor = True
        '
        '_Layer
        '
        Me._Layer.Controls.Add(Me.LayerLayout)
        Me._Layer.Location = New System.Drawing.Point(4, 25)
        Me._Layer.Name = "_Layer"
        Me._Layer.Size = New System.Drawing.Size(662, 322)
        Me._Layer.TabIndex = 10
        Me._Layer.Text = "Layer"
        Me._Layer.UseVisualStyleBackColor = True
        '
        'LayerLayout
        '
        Me.LayerLayout.ColumnCount = 6
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.LayerLayout.Controls.Add(Me.LayerRowAdd, 0, 1)
        Me.LayerLayout.Controls.Add(Me.LayerPrcGrd, 0, 0)
        Me.LayerLayout.Controls.Add(Me.LayerFilSav, 4, 1)
        Me.LayerLayout.Controls.Add(Me.LayerRowDel, 1, 1)
        Me.LayerLayout.Controls.Add(Me.LayerDatSel, 2, 1)
        Me.LayerLayout.Controls.Add(Me.LayerFilLod, 3, 1)
        Me.LayerLayout.Controls.Add(Me.LayerDatClr, 5, 1)
        Me.LayerLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerLayout.Location = New System.Drawing.Point(0, 0)
        Me.LayerLayout.Name = "LayerLayout"
        Me.LayerLayout.RowCount = 2
        Me.LayerLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.LayerLayout.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.LayerLayout.Size = New System.Drawing.Size(662, 322)
        Me.LayerLayout.TabIndex = 1
        '
        'LayerRowAdd
        '
        Me.LayerRowAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerRowAdd.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerRowAdd.Location = New System.Drawing.Point(3, 296)
        Me.LayerRowAdd.Name = "LayerRowAdd"
        Me.LayerRowAdd.Size = New System.Drawing.Size(104, 23)
        Me.LayerRowAdd.TabIndex = 3
        Me.LayerRowAdd.Text = "Add"
        Me.LayerRowAdd.UseVisualStyleBackColor = True
        '
        'LayerPrcGrd
        '
        Me.LayerPrcGrd.AllowUserToAddRows = False
        Me.LayerPrcGrd.AllowUserToDeleteRows = False
        Me.LayerPrcGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LayerPrcGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LayerPrcGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LayerPrcGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me._On, Me._Freeze, Me._Lock, Me._Color, Me._Linetype, Me._Lineweight, Me._PlotStyle, Me._Plot, Me._Desc})
        Me.LayerLayout.SetColumnSpan(Me.LayerPrcGrd, 6)
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LayerPrcGrd.DefaultCellStyle = DataGridViewCellStyle2
        Me.LayerPrcGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerPrcGrd.Location = New System.Drawing.Point(3, 3)
        Me.LayerPrcGrd.Name = "LayerPrcGrd"
        Me.LayerPrcGrd.RowHeadersVisible = False
        Me.LayerPrcGrd.Size = New System.Drawing.Size(656, 287)
        Me.LayerPrcGrd.TabIndex = 2
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn2.HeaderText = "Old Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.Width = 78
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DataGridViewTextBoxColumn3.HeaderText = "New Name"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 83
        '
        '_On
        '
        Me._On.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._On.HeaderText = "On"
        Me._On.Name = "_On"
        Me._On.Width = 46
        '
        '_Freeze
        '
        Me._Freeze.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Freeze.HeaderText = "Freeze"
        Me._Freeze.Name = "_Freeze"
        Me._Freeze.Width = 65
        '
        '_Lock
        '
        Me._Lock.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Lock.HeaderText = "Lock"
        Me._Lock.Name = "_Lock"
        Me._Lock.Width = 53
        '
        '_Color
        '
        Me._Color.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Color.HeaderText = "Color"
        Me._Color.Name = "_Color"
        Me._Color.Width = 57
        '
        '_Linetype
        '
        Me._Linetype.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Linetype.HeaderText = "Linetype"
        Me._Linetype.Name = "_Linetype"
        Me._Linetype.Width = 73
        '
        '_Lineweight
        '
        Me._Lineweight.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Lineweight.HeaderText = "Lineweight"
        Me._Lineweight.Name = "_Lineweight"
        Me._Lineweight.Width = 83
        '
        '_PlotStyle
        '
        Me._PlotStyle.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._PlotStyle.HeaderText = "PlotStyle"
        Me._PlotStyle.Name = "_PlotStyle"
        Me._PlotStyle.Width = 74
        '
        '_Plot
        '
        Me._Plot.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Plot.HeaderText = "Plot"
        Me._Plot.Name = "_Plot"
        Me._Plot.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me._Plot.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me._Plot.Width = 31
        '
        '_Desc
        '
        Me._Desc.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me._Desc.HeaderText = "Description"
        Me._Desc.Name = "_Desc"
        Me._Desc.Width = 85
        '
        'LayerFilSav
        '
        Me.LayerFilSav.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerFilSav.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerFilSav.Location = New System.Drawing.Point(443, 296)
        Me.LayerFilSav.Name = "LayerFilSav"
        Me.LayerFilSav.Size = New System.Drawing.Size(104, 23)
        Me.LayerFilSav.TabIndex = 7
        Me.LayerFilSav.Text = "Save ..."
        Me.LayerFilSav.UseVisualStyleBackColor = True
        '
        'LayerRowDel
        '
        Me.LayerRowDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerRowDel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerRowDel.Location = New System.Drawing.Point(113, 296)
        Me.LayerRowDel.Name = "LayerRowDel"
        Me.LayerRowDel.Size = New System.Drawing.Size(104, 23)
        Me.LayerRowDel.TabIndex = 9
        Me.LayerRowDel.Text = "Delete"
        Me.LayerRowDel.UseVisualStyleBackColor = True
        '
        'LayerDatSel
        '
        Me.LayerDatSel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerDatSel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerDatSel.Location = New System.Drawing.Point(223, 296)
        Me.LayerDatSel.Name = "LayerDatSel"
        Me.LayerDatSel.Size = New System.Drawing.Size(104, 23)
        Me.LayerDatSel.TabIndex = 4
        Me.LayerDatSel.Text = "Select ..."
        Me.LayerDatSel.UseVisualStyleBackColor = True
        '
        'LayerFilLod
        '
        Me.LayerFilLod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerFilLod.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerFilLod.Location = New System.Drawing.Point(333, 296)
        Me.LayerFilLod.Name = "LayerFilLod"
        Me.LayerFilLod.Size = New System.Drawing.Size(104, 23)
        Me.LayerFilLod.TabIndex = 8
        Me.LayerFilLod.Text = "Load ..."
        Me.LayerFilLod.UseVisualStyleBackColor = True
        '
        'LayerDatClr
        '
        Me.LayerDatClr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayerDatClr.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.LayerDatClr.Location = New System.Drawing.Point(553, 296)
        Me.LayerDatClr.Name = "LayerDatClr"
        Me.LayerDatClr.Size = New System.Drawing.Size(106, 23)
        Me.LayerDatClr.TabIndex = 5
        Me.LayerDatClr.Text = "Clear"
        Me.LayerDatClr.UseVisualStyleBackColor = True
        '
        '_PropSet
        '
        Me._PropSet.Controls.Add(Me.PrpLyo)
        Me._PropSet.Location = New System.Drawing.Point(4, 25)
        Me._PropSet.Name = "_PropSet"
        Me._PropSet.Size = New System.Drawing.Size(662, 322)
        Me._PropSet.TabIndex = 14
        Me._PropSet.Text = "PropSet"
        Me._PropSet.UseVisualStyleBackColor = True
        '
        'PrpLyo
        '
        Me.PrpLyo.ColumnCount = 4
        Me.PrpLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.PrpLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.PrpLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.PrpLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PrpLyo.Controls.Add(Me.PrpGrd, 3, 0)
        Me.PrpLyo.Controls.Add(Me.PrpFL8, 2, 7)
        Me.PrpLyo.Controls.Add(Me.PrpFL7, 2, 6)
        Me.PrpLyo.Controls.Add(Me.PrpFL6, 2, 5)
        Me.PrpLyo.Controls.Add(Me.PrpRev, 1, 7)
        Me.PrpLyo.Controls.Add(Me.PrpFL5, 2, 4)
        Me.PrpLyo.Controls.Add(Me.PrpLsb, 1, 6)
        Me.PrpLyo.Controls.Add(Me.PrpHlb, 1, 5)
        Me.PrpLyo.Controls.Add(Me.PrpFL4, 2, 3)
        Me.PrpLyo.Controls.Add(Me.PrpFL3, 2, 2)
        Me.PrpLyo.Controls.Add(Me.PrpFL2, 2, 1)
        Me.PrpLyo.Controls.Add(Me.PrpTit, 1, 0)
        Me.PrpLyo.Controls.Add(Me.PrpCom, 1, 4)
        Me.PrpLyo.Controls.Add(Me.PrpFL1, 2, 0)
        Me.PrpLyo.Controls.Add(Me.PrpSub, 1, 1)
        Me.PrpLyo.Controls.Add(Me.PrpAut, 1, 2)
        Me.PrpLyo.Controls.Add(Me.PrpKey, 1, 3)
        Me.PrpLyo.Controls.Add(Me.PrpBar, 0, 0)
        Me.PrpLyo.Controls.Add(Me.PrpDat, 1, 8)
        Me.PrpLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpLyo.Location = New System.Drawing.Point(0, 0)
        Me.PrpLyo.Name = "PrpLyo"
        Me.PrpLyo.RowCount = 9
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PrpLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.PrpLyo.Size = New System.Drawing.Size(662, 322)
        Me.PrpLyo.TabIndex = 19
        '
        'PrpGrd
        '
        Me.PrpGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrpGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.PrpGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrpGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrpNam, Me.PrpVal})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrpGrd.DefaultCellStyle = DataGridViewCellStyle4
        Me.PrpGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpGrd.Location = New System.Drawing.Point(334, 3)
        Me.PrpGrd.Name = "PrpGrd"
        Me.PrpGrd.RowHeadersWidth = 24
        Me.PrpLyo.SetRowSpan(Me.PrpGrd, 8)
        Me.PrpGrd.Size = New System.Drawing.Size(325, 216)
        Me.PrpGrd.TabIndex = 40
        '
        'PrpNam
        '
        Me.PrpNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PrpNam.HeaderText = "Name"
        Me.PrpNam.Name = "PrpNam"
        Me.PrpNam.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrpNam.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PrpVal
        '
        Me.PrpVal.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PrpVal.HeaderText = "Value"
        Me.PrpVal.Name = "PrpVal"
        '
        'PrpFL8
        '
        Me.PrpFL8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL8.Location = New System.Drawing.Point(134, 199)
        Me.PrpFL8.Name = "PrpFL8"
        Me.PrpFL8.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL8.TabIndex = 25
        '
        'PrpFL7
        '
        Me.PrpFL7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL7.Location = New System.Drawing.Point(134, 173)
        Me.PrpFL7.Name = "PrpFL7"
        Me.PrpFL7.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL7.TabIndex = 24
        '
        'PrpFL6
        '
        Me.PrpFL6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL6.Location = New System.Drawing.Point(134, 147)
        Me.PrpFL6.Name = "PrpFL6"
        Me.PrpFL6.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL6.TabIndex = 23
        '
        'PrpRev
        '
        Me.PrpRev.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpRev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpRev.Location = New System.Drawing.Point(29, 198)
        Me.PrpRev.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpRev.Name = "PrpRev"
        Me.PrpRev.Size = New System.Drawing.Size(99, 20)
        Me.PrpRev.TabIndex = 15
        Me.PrpRev.Text = "Revision"
        Me.PrpRev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpRev.UseVisualStyleBackColor = True
        '
        'PrpFL5
        '
        Me.PrpFL5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL5.Location = New System.Drawing.Point(134, 107)
        Me.PrpFL5.Multiline = True
        Me.PrpFL5.Name = "PrpFL5"
        Me.PrpFL5.Size = New System.Drawing.Size(194, 34)
        Me.PrpFL5.TabIndex = 22
        '
        'PrpLsb
        '
        Me.PrpLsb.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpLsb.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpLsb.Location = New System.Drawing.Point(29, 172)
        Me.PrpLsb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpLsb.Name = "PrpLsb"
        Me.PrpLsb.Size = New System.Drawing.Size(99, 20)
        Me.PrpLsb.TabIndex = 14
        Me.PrpLsb.Text = "Last Saved By"
        Me.PrpLsb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpLsb.UseVisualStyleBackColor = True
        '
        'PrpHlb
        '
        Me.PrpHlb.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpHlb.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpHlb.Location = New System.Drawing.Point(29, 146)
        Me.PrpHlb.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpHlb.Name = "PrpHlb"
        Me.PrpHlb.Size = New System.Drawing.Size(99, 20)
        Me.PrpHlb.TabIndex = 12
        Me.PrpHlb.Text = "Hyperlink Base"
        Me.PrpHlb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpHlb.UseVisualStyleBackColor = True
        '
        'PrpFL4
        '
        Me.PrpFL4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL4.Location = New System.Drawing.Point(134, 81)
        Me.PrpFL4.Name = "PrpFL4"
        Me.PrpFL4.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL4.TabIndex = 21
        '
        'PrpFL3
        '
        Me.PrpFL3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL3.Location = New System.Drawing.Point(134, 55)
        Me.PrpFL3.Name = "PrpFL3"
        Me.PrpFL3.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL3.TabIndex = 20
        '
        'PrpFL2
        '
        Me.PrpFL2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL2.Location = New System.Drawing.Point(134, 29)
        Me.PrpFL2.Name = "PrpFL2"
        Me.PrpFL2.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL2.TabIndex = 19
        '
        'PrpTit
        '
        Me.PrpTit.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpTit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpTit.Location = New System.Drawing.Point(29, 2)
        Me.PrpTit.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpTit.Name = "PrpTit"
        Me.PrpTit.Size = New System.Drawing.Size(99, 20)
        Me.PrpTit.TabIndex = 17
        Me.PrpTit.Text = "Title"
        Me.PrpTit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpTit.UseVisualStyleBackColor = True
        '
        'PrpCom
        '
        Me.PrpCom.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpCom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpCom.Location = New System.Drawing.Point(29, 106)
        Me.PrpCom.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpCom.Name = "PrpCom"
        Me.PrpCom.Size = New System.Drawing.Size(99, 20)
        Me.PrpCom.TabIndex = 10
        Me.PrpCom.Text = "Comments"
        Me.PrpCom.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpCom.UseVisualStyleBackColor = True
        '
        'PrpFL1
        '
        Me.PrpFL1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpFL1.Location = New System.Drawing.Point(134, 3)
        Me.PrpFL1.Name = "PrpFL1"
        Me.PrpFL1.Size = New System.Drawing.Size(194, 20)
        Me.PrpFL1.TabIndex = 18
        '
        'PrpSub
        '
        Me.PrpSub.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpSub.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpSub.Location = New System.Drawing.Point(29, 28)
        Me.PrpSub.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpSub.Name = "PrpSub"
        Me.PrpSub.Size = New System.Drawing.Size(99, 20)
        Me.PrpSub.TabIndex = 16
        Me.PrpSub.Text = "Subject"
        Me.PrpSub.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpSub.UseVisualStyleBackColor = True
        '
        'PrpAut
        '
        Me.PrpAut.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpAut.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpAut.Location = New System.Drawing.Point(29, 54)
        Me.PrpAut.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpAut.Name = "PrpAut"
        Me.PrpAut.Size = New System.Drawing.Size(99, 20)
        Me.PrpAut.TabIndex = 9
        Me.PrpAut.Text = "Author"
        Me.PrpAut.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpAut.UseVisualStyleBackColor = True
        '
        'PrpKey
        '
        Me.PrpKey.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpKey.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrpKey.Location = New System.Drawing.Point(29, 80)
        Me.PrpKey.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PrpKey.Name = "PrpKey"
        Me.PrpKey.Size = New System.Drawing.Size(99, 20)
        Me.PrpKey.TabIndex = 13
        Me.PrpKey.Text = "Keywords"
        Me.PrpKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrpKey.UseVisualStyleBackColor = True
        '
        'PrpBar
        '
        Me.PrpBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.PrpBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrpAcq, Me.PrpClp})
        Me.PrpBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.PrpBar.Location = New System.Drawing.Point(0, 0)
        Me.PrpBar.Name = "PrpBar"
        Me.PrpLyo.SetRowSpan(Me.PrpBar, 2)
        Me.PrpBar.Size = New System.Drawing.Size(26, 52)
        Me.PrpBar.TabIndex = 99
        '
        'PrpAcq
        '
        Me.PrpAcq.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrpAcq.Image = CType(resources.GetObject("PrpAcq.Image"), System.Drawing.Image)
        Me.PrpAcq.ImageTransparentColor = System.Drawing.Color.White
        Me.PrpAcq.Name = "PrpAcq"
        Me.PrpAcq.Size = New System.Drawing.Size(24, 20)
        Me.PrpAcq.Text = "Acquire from Drawing"
        '
        'PrpClp
        '
        Me.PrpClp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrpClp.Image = CType(resources.GetObject("PrpClp.Image"), System.Drawing.Image)
        Me.PrpClp.ImageTransparentColor = System.Drawing.Color.White
        Me.PrpClp.Name = "PrpClp"
        Me.PrpClp.Size = New System.Drawing.Size(24, 20)
        Me.PrpClp.Text = "Acquire from Clipboard"
        '
        'PrpDat
        '
        Me.PrpDat.AllowUserToAddRows = False
        Me.PrpDat.AllowUserToDeleteRows = False
        Me.PrpDat.AllowUserToResizeRows = False
        Me.PrpDat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrpDat.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.PrpDat.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrpLyo.SetColumnSpan(Me.PrpDat, 3)
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PrpDat.DefaultCellStyle = DataGridViewCellStyle6
        Me.PrpDat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrpDat.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.PrpDat.Location = New System.Drawing.Point(29, 225)
        Me.PrpDat.Name = "PrpDat"
        Me.PrpDat.RowHeadersWidth = 24
        Me.PrpDat.RowTemplate.Height = 20
        Me.PrpDat.Size = New System.Drawing.Size(630, 94)
        Me.PrpDat.TabIndex = 100
        '
        '_Purge
        '
        Me._Purge.Controls.Add(Me.GroupBox3)
        Me._Purge.Controls.Add(Me.GroupBox6)
        Me._Purge.Controls.Add(Me.Frame8)
        Me._Purge.Location = New System.Drawing.Point(4, 25)
        Me._Purge.Name = "_Purge"
        Me._Purge.Size = New System.Drawing.Size(662, 322)
        Me._Purge.TabIndex = 2
        Me._Purge.Text = "Purge"
        Me._Purge.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox3.Controls.Add(Me.PurTbl)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(549, 316)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tables"
        '
        'PurTbl
        '
        Me.PurTbl.ColumnCount = 5
        Me.PurTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.PurTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PurTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.PurTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.PurTbl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.PurTbl.Controls.Add(Me.DicPan, 1, 1)
        Me.PurTbl.Controls.Add(Me.PurSty, 4, 0)
        Me.PurTbl.Controls.Add(Me.PurDot, 2, 0)
        Me.PurTbl.Controls.Add(Me.PurDic, 1, 0)
        Me.PurTbl.Controls.Add(Me.PurAnn, 0, 0)
        Me.PurTbl.Controls.Add(Me.PurUcs, 4, 1)
        Me.PurTbl.Controls.Add(Me.PurGrp, 2, 2)
        Me.PurTbl.Controls.Add(Me.PurVue, 4, 2)
        Me.PurTbl.Controls.Add(Me.PurDim, 2, 1)
        Me.PurTbl.Controls.Add(Me.PurLay, 3, 0)
        Me.PurTbl.Controls.Add(Me.PurAid, 0, 1)
        Me.PurTbl.Controls.Add(Me.PurBlk, 0, 2)
        Me.PurTbl.Controls.Add(Me.PurLtp, 3, 1)
        Me.PurTbl.Controls.Add(Me.PurPcf, 3, 2)
        Me.PurTbl.Controls.Add(Me.PurDep, 0, 4)
        Me.PurTbl.Controls.Add(Me.GrpPan, 2, 3)
        Me.PurTbl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PurTbl.Location = New System.Drawing.Point(3, 16)
        Me.PurTbl.Name = "PurTbl"
        Me.PurTbl.RowCount = 5
        Me.PurTbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PurTbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PurTbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PurTbl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.PurTbl.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.PurTbl.Size = New System.Drawing.Size(543, 297)
        Me.PurTbl.TabIndex = 32
        '
        'DicPan
        '
        Me.DicPan.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DicPan.Controls.Add(Me.DicLyo)
        Me.DicPan.Location = New System.Drawing.Point(119, 27)
        Me.DicPan.Margin = New System.Windows.Forms.Padding(21, 3, 3, 3)
        Me.DicPan.Name = "DicPan"
        Me.PurTbl.SetRowSpan(Me.DicPan, 3)
        Me.DicPan.Size = New System.Drawing.Size(151, 243)
        Me.DicPan.TabIndex = 35
        '
        'DicLyo
        '
        Me.DicLyo.ColumnCount = 3
        Me.DicLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.DicLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.DicLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DicLyo.Controls.Add(Me.PurExc, 2, 5)
        Me.DicLyo.Controls.Add(Me.PurAll, 0, 0)
        Me.DicLyo.Controls.Add(Me.PurSpc, 0, 1)
        Me.DicLyo.Controls.Add(Me.PurInc, 2, 3)
        Me.DicLyo.Controls.Add(Me.Label1, 1, 3)
        Me.DicLyo.Controls.Add(Me.Label2, 1, 5)
        Me.DicLyo.Location = New System.Drawing.Point(0, 0)
        Me.DicLyo.Name = "DicLyo"
        Me.DicLyo.RowCount = 6
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.DicLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DicLyo.Size = New System.Drawing.Size(151, 243)
        Me.DicLyo.TabIndex = 29
        '
        'PurExc
        '
        Me.PurExc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PurExc.Location = New System.Drawing.Point(73, 146)
        Me.PurExc.Multiline = True
        Me.PurExc.Name = "PurExc"
        Me.PurExc.Size = New System.Drawing.Size(75, 94)
        Me.PurExc.TabIndex = 37
        '
        'PurAll
        '
        Me.PurAll.AutoSize = True
        Me.DicLyo.SetColumnSpan(Me.PurAll, 3)
        Me.PurAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurAll.Location = New System.Drawing.Point(3, 1)
        Me.PurAll.Margin = New System.Windows.Forms.Padding(3, 1, 0, 1)
        Me.PurAll.Name = "PurAll"
        Me.PurAll.Size = New System.Drawing.Size(42, 18)
        Me.PurAll.TabIndex = 27
        Me.PurAll.Text = "All"
        Me.PurAll.UseVisualStyleBackColor = True
        '
        'PurSpc
        '
        Me.PurSpc.AutoSize = True
        Me.PurSpc.Checked = True
        Me.DicLyo.SetColumnSpan(Me.PurSpc, 3)
        Me.PurSpc.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurSpc.Location = New System.Drawing.Point(3, 22)
        Me.PurSpc.Margin = New System.Windows.Forms.Padding(3, 2, 0, 3)
        Me.PurSpc.Name = "PurSpc"
        Me.PurSpc.Size = New System.Drawing.Size(75, 18)
        Me.PurSpc.TabIndex = 28
        Me.PurSpc.TabStop = True
        Me.PurSpc.Text = "Specified"
        Me.PurSpc.UseVisualStyleBackColor = True
        '
        'PurInc
        '
        Me.PurInc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PurInc.Location = New System.Drawing.Point(73, 46)
        Me.PurInc.Multiline = True
        Me.PurInc.Name = "PurInc"
        Me.PurInc.Size = New System.Drawing.Size(75, 94)
        Me.PurInc.TabIndex = 36
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Location = New System.Drawing.Point(22, 46)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "Include:"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label2.Location = New System.Drawing.Point(19, 146)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "Exclude:"
        '
        'PurSty
        '
        Me.PurSty.AutoSize = True
        Me.PurSty.BackColor = System.Drawing.SystemColors.Control
        Me.PurSty.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurSty.Location = New System.Drawing.Point(459, 3)
        Me.PurSty.Name = "PurSty"
        Me.PurSty.Size = New System.Drawing.Size(81, 18)
        Me.PurSty.TabIndex = 10
        Me.PurSty.Text = "TextStyles"
        Me.PurSty.UseVisualStyleBackColor = True
        '
        'PurDot
        '
        Me.PurDot.AutoSize = True
        Me.PurDot.BackColor = System.Drawing.SystemColors.Control
        Me.PurDot.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurDot.Location = New System.Drawing.Point(276, 3)
        Me.PurDot.Name = "PurDot"
        Me.PurDot.Size = New System.Drawing.Size(83, 18)
        Me.PurDot.TabIndex = 30
        Me.PurDot.Text = "DrawOrder"
        Me.PurDot.UseVisualStyleBackColor = True
        '
        'PurDic
        '
        Me.PurDic.AutoSize = True
        Me.PurDic.BackColor = System.Drawing.SystemColors.Control
        Me.PurDic.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurDic.Location = New System.Drawing.Point(101, 3)
        Me.PurDic.Name = "PurDic"
        Me.PurDic.Size = New System.Drawing.Size(87, 18)
        Me.PurDic.TabIndex = 26
        Me.PurDic.Text = "Dictionaries"
        Me.PurDic.UseVisualStyleBackColor = True
        '
        'PurAnn
        '
        Me.PurAnn.AutoSize = True
        Me.PurAnn.BackColor = System.Drawing.SystemColors.Control
        Me.PurAnn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurAnn.Location = New System.Drawing.Point(3, 3)
        Me.PurAnn.Name = "PurAnn"
        Me.PurAnn.Size = New System.Drawing.Size(92, 18)
        Me.PurAnn.TabIndex = 31
        Me.PurAnn.Text = "Anno Scales"
        Me.PurAnn.UseVisualStyleBackColor = True
        '
        'PurUcs
        '
        Me.PurUcs.AutoSize = True
        Me.PurUcs.BackColor = System.Drawing.SystemColors.Control
        Me.PurUcs.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurUcs.Location = New System.Drawing.Point(459, 27)
        Me.PurUcs.Name = "PurUcs"
        Me.PurUcs.Size = New System.Drawing.Size(59, 18)
        Me.PurUcs.TabIndex = 11
        Me.PurUcs.Text = "UCSs"
        Me.PurUcs.UseVisualStyleBackColor = True
        '
        'PurGrp
        '
        Me.PurGrp.AutoSize = True
        Me.PurGrp.BackColor = System.Drawing.SystemColors.Control
        Me.PurGrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurGrp.Location = New System.Drawing.Point(276, 51)
        Me.PurGrp.Name = "PurGrp"
        Me.PurGrp.Size = New System.Drawing.Size(66, 18)
        Me.PurGrp.TabIndex = 4
        Me.PurGrp.Text = "Groups"
        Me.PurGrp.UseVisualStyleBackColor = True
        '
        'PurVue
        '
        Me.PurVue.AutoSize = True
        Me.PurVue.BackColor = System.Drawing.SystemColors.Control
        Me.PurVue.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurVue.Location = New System.Drawing.Point(459, 51)
        Me.PurVue.Name = "PurVue"
        Me.PurVue.Size = New System.Drawing.Size(60, 18)
        Me.PurVue.TabIndex = 12
        Me.PurVue.Text = "Views"
        Me.PurVue.UseVisualStyleBackColor = True
        '
        'PurDim
        '
        Me.PurDim.AutoSize = True
        Me.PurDim.BackColor = System.Drawing.SystemColors.Control
        Me.PurDim.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurDim.Location = New System.Drawing.Point(276, 27)
        Me.PurDim.Name = "PurDim"
        Me.PurDim.Size = New System.Drawing.Size(78, 18)
        Me.PurDim.TabIndex = 25
        Me.PurDim.Text = "DimStyles"
        Me.PurDim.UseVisualStyleBackColor = True
        '
        'PurLay
        '
        Me.PurLay.AutoSize = True
        Me.PurLay.BackColor = System.Drawing.SystemColors.Control
        Me.PurLay.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurLay.Location = New System.Drawing.Point(365, 3)
        Me.PurLay.Name = "PurLay"
        Me.PurLay.Size = New System.Drawing.Size(63, 18)
        Me.PurLay.TabIndex = 23
        Me.PurLay.Text = "Layers"
        Me.PurLay.UseVisualStyleBackColor = True
        '
        'PurAid
        '
        Me.PurAid.AutoSize = True
        Me.PurAid.BackColor = System.Drawing.SystemColors.Control
        Me.PurAid.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurAid.Location = New System.Drawing.Point(3, 27)
        Me.PurAid.Name = "PurAid"
        Me.PurAid.Size = New System.Drawing.Size(67, 18)
        Me.PurAid.TabIndex = 20
        Me.PurAid.Text = "AppIDs"
        Me.PurAid.UseVisualStyleBackColor = True
        '
        'PurBlk
        '
        Me.PurBlk.AutoSize = True
        Me.PurBlk.BackColor = System.Drawing.SystemColors.Control
        Me.PurBlk.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurBlk.Location = New System.Drawing.Point(3, 51)
        Me.PurBlk.Name = "PurBlk"
        Me.PurBlk.Size = New System.Drawing.Size(64, 18)
        Me.PurBlk.TabIndex = 24
        Me.PurBlk.Text = "Blocks"
        Me.PurBlk.UseVisualStyleBackColor = True
        '
        'PurLtp
        '
        Me.PurLtp.AutoSize = True
        Me.PurLtp.BackColor = System.Drawing.SystemColors.Control
        Me.PurLtp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurLtp.Location = New System.Drawing.Point(365, 27)
        Me.PurLtp.Name = "PurLtp"
        Me.PurLtp.Size = New System.Drawing.Size(77, 18)
        Me.PurLtp.TabIndex = 8
        Me.PurLtp.Text = "Linetypes"
        Me.PurLtp.UseVisualStyleBackColor = True
        '
        'PurPcf
        '
        Me.PurPcf.AutoSize = True
        Me.PurPcf.BackColor = System.Drawing.SystemColors.Control
        Me.PurPcf.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurPcf.Location = New System.Drawing.Point(365, 51)
        Me.PurPcf.Name = "PurPcf"
        Me.PurPcf.Size = New System.Drawing.Size(88, 18)
        Me.PurPcf.TabIndex = 9
        Me.PurPcf.Text = "Plot Configs"
        Me.PurPcf.UseVisualStyleBackColor = True
        '
        'PurDep
        '
        Me.PurDep.AutoSize = True
        Me.PurDep.BackColor = System.Drawing.SystemColors.Control
        Me.PurTbl.SetColumnSpan(Me.PurDep, 5)
        Me.PurDep.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurDep.Location = New System.Drawing.Point(3, 276)
        Me.PurDep.Name = "PurDep"
        Me.PurDep.Size = New System.Drawing.Size(187, 18)
        Me.PurDep.TabIndex = 29
        Me.PurDep.Text = "Process Xref Dependent Objects"
        Me.PurDep.UseVisualStyleBackColor = True
        '
        'GrpPan
        '
        Me.GrpPan.AutoSize = True
        Me.GrpPan.Controls.Add(Me.PurGrA)
        Me.GrpPan.Controls.Add(Me.PurGrE)
        Me.GrpPan.Location = New System.Drawing.Point(294, 75)
        Me.GrpPan.Margin = New System.Windows.Forms.Padding(21, 3, 3, 3)
        Me.GrpPan.Name = "GrpPan"
        Me.GrpPan.Size = New System.Drawing.Size(60, 39)
        Me.GrpPan.TabIndex = 34
        '
        'PurGrA
        '
        Me.PurGrA.AutoSize = True
        Me.PurGrA.Checked = True
        Me.PurGrA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurGrA.Location = New System.Drawing.Point(0, 1)
        Me.PurGrA.Margin = New System.Windows.Forms.Padding(21, 1, 0, 1)
        Me.PurGrA.Name = "PurGrA"
        Me.PurGrA.Size = New System.Drawing.Size(42, 18)
        Me.PurGrA.TabIndex = 27
        Me.PurGrA.TabStop = True
        Me.PurGrA.Text = "All"
        Me.PurGrA.UseVisualStyleBackColor = True
        '
        'PurGrE
        '
        Me.PurGrE.AutoSize = True
        Me.PurGrE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PurGrE.Location = New System.Drawing.Point(0, 21)
        Me.PurGrE.Margin = New System.Windows.Forms.Padding(21, 1, 0, 0)
        Me.PurGrE.Name = "PurGrE"
        Me.PurGrE.Size = New System.Drawing.Size(60, 18)
        Me.PurGrE.TabIndex = 28
        Me.PurGrE.Text = "Empty"
        Me.PurGrE.UseVisualStyleBackColor = True
    End Sub

End Class
