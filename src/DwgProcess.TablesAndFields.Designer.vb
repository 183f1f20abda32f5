Partial Class DwgProcess
    Inherits System.Windows.Forms.Form


    Friend WithEvents PreDat As System.Windows.Forms.CheckBox
    Friend WithEvents DwgBak As System.Windows.Forms.CheckBox
    Friend WithEvents CmdLst As System.Windows.Forms.ListBox
    Friend WithEvents CmdFrm As System.Windows.Forms.GroupBox
    Friend WithEvents CmdLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CmdNam As System.Windows.Forms.ComboBox
    Friend WithEvents CmdBar As System.Windows.Forms.ToolStrip
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMup As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMdn As System.Windows.Forms.ToolStripButton
    Friend WithEvents StartStop As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents Help As System.Windows.Forms.Button
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents FrmLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ProLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DwgVer As System.Windows.Forms.ComboBox
    Friend WithEvents DwgLab As System.Windows.Forms.Label
    Friend WithEvents BotPan As System.Windows.Forms.Panel
    Friend WithEvents BotLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents CreLog As System.Windows.Forms.CheckBox
    Friend WithEvents PrcFrm As System.Windows.Forms.GroupBox
    Private WithEvents DwgLst As CtlDwgProc
    Friend WithEvents OvrBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents TabCon As System.Windows.Forms.TabControl
    Friend WithEvents _Blocks As System.Windows.Forms.TabPage
    Friend WithEvents BlkLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents BlkCntBar As System.Windows.Forms.ToolStrip
    Friend WithEvents BlocksCntCpy As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksCntSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksCntPrt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksCntTbl As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksCntExl As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksCntWrd As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlkResBar As System.Windows.Forms.ToolStrip
    Friend WithEvents BlocksDetSel As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BlocksDetCpy As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetPrt As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetTbl As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetExl As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetWrd As System.Windows.Forms.ToolStripButton
    Friend WithEvents BlocksDetGrd As System.Windows.Forms.DataGridView
    Friend WithEvents BlocksCntGrd As System.Windows.Forms.DataGridView
    Friend WithEvents BlkCntNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BlkCntTot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Delete As System.Windows.Forms.TabPage
    Friend WithEvents DelFrm As System.Windows.Forms.GroupBox
    Friend WithEvents DelLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DelBar As System.Windows.Forms.ToolStrip
    Friend WithEvents DelBarLod As System.Windows.Forms.ToolStripButton
    Friend WithEvents DelBarSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents DelBlkTog As System.Windows.Forms.CheckBox
    Friend WithEvents DelBlkFld As System.Windows.Forms.TextBox
    Friend WithEvents _Extract As System.Windows.Forms.TabPage
    Friend WithEvents ExtractLayout0 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtRes As System.Windows.Forms.GroupBox
    Friend WithEvents ExtractLayout1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtractResults As System.Windows.Forms.RichTextBox
    Friend WithEvents ExtractCopy As System.Windows.Forms.Button
    Friend WithEvents ExtractSave As System.Windows.Forms.Button
    Friend WithEvents ExtPrp As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtTit As System.Windows.Forms.CheckBox
    Friend WithEvents ExtCus As System.Windows.Forms.CheckBox
    Friend WithEvents ExtSub As System.Windows.Forms.CheckBox
    Friend WithEvents ExtLsb As System.Windows.Forms.CheckBox
    Friend WithEvents ExtCom As System.Windows.Forms.CheckBox
    Friend WithEvents ExtKey As System.Windows.Forms.CheckBox
    Friend WithEvents ExtAut As System.Windows.Forms.CheckBox
    Friend WithEvents ExtRev As System.Windows.Forms.CheckBox
    Friend WithEvents ExtObj As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExtTxt As System.Windows.Forms.CheckBox
    Friend WithEvents ExtTbl As System.Windows.Forms.CheckBox
    Friend WithEvents ExtMtx As System.Windows.Forms.CheckBox
    Friend WithEvents ExtLea As System.Windows.Forms.CheckBox
    Friend WithEvents ExtDim As System.Windows.Forms.CheckBox
    Friend WithEvents ExtAtt As System.Windows.Forms.CheckBox
    Friend WithEvents ExtMle As System.Windows.Forms.CheckBox
    Friend WithEvents _Layer As System.Windows.Forms.TabPage
    Friend WithEvents LayerLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LayerRowAdd As System.Windows.Forms.Button
    Friend WithEvents LayerPrcGrd As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _On As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Freeze As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Lock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Color As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Linetype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Lineweight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _PlotStyle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Plot As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LayerFilSav As System.Windows.Forms.Button
    Friend WithEvents LayerRowDel As System.Windows.Forms.Button
    Friend WithEvents LayerDatSel As System.Windows.Forms.Button
    Friend WithEvents LayerFilLod As System.Windows.Forms.Button
    Friend WithEvents LayerDatClr As System.Windows.Forms.Button
    Friend WithEvents _PropSet As System.Windows.Forms.TabPage
    Friend WithEvents PrpLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PrpGrd As System.Windows.Forms.DataGridView
    Friend WithEvents PrpNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrpVal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrpFL8 As System.Windows.Forms.TextBox
    Friend WithEvents PrpFL7 As System.Windows.Forms.TextBox
    Friend WithEvents PrpFL6 As System.Windows.Forms.TextBox
    Friend WithEvents PrpRev As System.Windows.Forms.CheckBox
    Friend WithEvents PrpFL5 As System.Windows.Forms.TextBox
    Friend WithEvents PrpLsb As System.Windows.Forms.CheckBox
    Friend WithEvents PrpHlb As System.Windows.Forms.CheckBox
    Friend WithEvents PrpFL4 As System.Windows.Forms.TextBox
    Friend WithEvents PrpFL3 As System.Windows.Forms.TextBox
    Friend WithEvents PrpFL2 As System.Windows.Forms.TextBox
    Friend WithEvents PrpTit As System.Windows.Forms.CheckBox
    Friend WithEvents PrpCom As System.Windows.Forms.CheckBox
    Friend WithEvents PrpFL1 As System.Windows.Forms.TextBox
    Friend WithEvents PrpSub As System.Windows.Forms.CheckBox
    Friend WithEvents PrpAut As System.Windows.Forms.CheckBox
    Friend WithEvents PrpKey As System.Windows.Forms.CheckBox
    Friend WithEvents PrpBar As System.Windows.Forms.ToolStrip
    Friend WithEvents PrpAcq As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrpClp As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrpDat As System.Windows.Forms.DataGridView
    Friend WithEvents _Purge As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PurTbl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DicPan As System.Windows.Forms.Panel
    Friend WithEvents DicLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PurExc As System.Windows.Forms.TextBox
    Friend WithEvents PurAll As System.Windows.Forms.RadioButton
    Friend WithEvents PurSpc As System.Windows.Forms.RadioButton
    Friend WithEvents PurInc As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PurSty As System.Windows.Forms.CheckBox
    Friend WithEvents PurDot As System.Windows.Forms.CheckBox
    Friend WithEvents PurDic As System.Windows.Forms.CheckBox
    Friend WithEvents PurAnn As System.Windows.Forms.CheckBox
    Friend WithEvents PurUcs As System.Windows.Forms.CheckBox
    Friend WithEvents PurGrp As System.Windows.Forms.CheckBox
    Friend WithEvents PurVue As System.Windows.Forms.CheckBox
    Friend WithEvents PurDim As System.Windows.Forms.CheckBox
    Friend WithEvents PurLay As System.Windows.Forms.CheckBox
    Friend WithEvents PurAid As System.Windows.Forms.CheckBox
    Friend WithEvents PurBlk As System.Windows.Forms.CheckBox
    Friend WithEvents PurLtp As System.Windows.Forms.CheckBox
    Friend WithEvents PurPcf As System.Windows.Forms.CheckBox
    Friend WithEvents PurDep As System.Windows.Forms.CheckBox
    Friend WithEvents GrpPan As System.Windows.Forms.Panel
    Friend WithEvents PurGrA As System.Windows.Forms.RadioButton
    Friend WithEvents PurGrE As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents PurEmp As System.Windows.Forms.CheckBox
    Friend WithEvents PurZer As System.Windows.Forms.CheckBox
    Friend WithEvents PurFlt As System.Windows.Forms.CheckBox
    Friend WithEvents PurSta As System.Windows.Forms.CheckBox
    Friend WithEvents PurLmn As System.Windows.Forms.CheckBox
    Friend WithEvents Frame8 As System.Windows.Forms.GroupBox
    Friend WithEvents PurBla As System.Windows.Forms.CheckBox
    Friend WithEvents _Redefine As System.Windows.Forms.TabPage
    Friend WithEvents RedGrd As System.Windows.Forms.DataGridView
    Friend WithEvents RedBlk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RedFil As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RedBar As System.Windows.Forms.ToolStrip
    Friend WithEvents RedNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents RedAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RedIns As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Rename As System.Windows.Forms.TabPage
    Friend WithEvents RenameLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RenAdd As System.Windows.Forms.Button
    Friend WithEvents RenGrd As System.Windows.Forms.DataGridView
    Friend WithEvents _Object As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _OldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _NewName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RenSav As System.Windows.Forms.Button
    Friend WithEvents RenDel As System.Windows.Forms.Button
    Friend WithEvents RenSel As System.Windows.Forms.Button
    Friend WithEvents RenLod As System.Windows.Forms.Button
    Friend WithEvents RenClr As System.Windows.Forms.Button
    Friend WithEvents _Repath As System.Windows.Forms.TabPage
    Friend WithEvents RepathLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents RepathRowAdd As System.Windows.Forms.Button
    Friend WithEvents RepathPrcGrd As System.Windows.Forms.DataGridView
    Friend WithEvents _RepathObject As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _RepathMatch As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _RepathFind As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _RepathReplace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RepathFilSav As System.Windows.Forms.Button
    Friend WithEvents RepathRowDel As System.Windows.Forms.Button
    Friend WithEvents RepathFilLod As System.Windows.Forms.Button
    Friend WithEvents RepathRowClr As System.Windows.Forms.Button
    Friend WithEvents _Replace As System.Windows.Forms.TabPage
    Friend WithEvents ReplaceLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents ReplaceRepGrd As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewComboBoxColumn1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewComboBoxColumn2 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ReplacePrcLst As System.Windows.Forms.ListBox
    Friend WithEvents AssignLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ReplaceLoad As System.Windows.Forms.Button
    Friend WithEvents ReplaceSave As System.Windows.Forms.Button
    Friend WithEvents ReplaceSort As System.Windows.Forms.Button
    Friend WithEvents ReplaceAdd As System.Windows.Forms.Button
    Friend WithEvents ReplaceDelete As System.Windows.Forms.Button
    Friend WithEvents ReplaceClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RepObjTyp As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ReplaceFndGrd As System.Windows.Forms.DataGridView
    Friend WithEvents _Field As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _Operator As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents _Value As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents _SetVar As System.Windows.Forms.TabPage
    Friend WithEvents VarGrd As System.Windows.Forms.DataGridView
    Friend WithEvents VarNam As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents VarVal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VarBar As System.Windows.Forms.ToolStrip
    Friend WithEvents VarNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents VarLod As System.Windows.Forms.ToolStripButton
    Friend WithEvents VarSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VarGet As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VarAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents VarDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VarPrt As System.Windows.Forms.ToolStripButton
    Friend WithEvents _States As System.Windows.Forms.TabPage
    Friend WithEvents StaGrd As System.Windows.Forms.DataGridView
    Friend WithEvents StaCom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaPrm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StaBar As System.Windows.Forms.ToolStrip
    Friend WithEvents StaNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StaCmd As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents StaAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StaDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents StaMup As System.Windows.Forms.ToolStripButton
    Friend WithEvents StaMdn As System.Windows.Forms.ToolStripButton
    Friend WithEvents _Tables As System.Windows.Forms.TabPage
    Friend WithEvents TablesResGrd As System.Windows.Forms.DataGridView
    Friend WithEvents TblBar As System.Windows.Forms.ToolStrip
    Friend WithEvents TablesObjTyp As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TablesClpCpy As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesFilSav As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesDrwTbl As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesExpExl As System.Windows.Forms.ToolStripButton
    Friend WithEvents TablesExpWrd As System.Windows.Forms.ToolStripButton

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DwgProcess))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        '
        'StaGrd
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.StaGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.StaGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.StaGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.StaCom, Me.StaPrm})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.StaGrd.DefaultCellStyle = DataGridViewCellStyle9
        Me.StaGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StaGrd.Location = New System.Drawing.Point(0, 26)
        Me.StaGrd.Name = "StaGrd"
        Me.StaGrd.RowHeadersVisible = False
        Me.StaGrd.Size = New System.Drawing.Size(662, 296)
        Me.StaGrd.TabIndex = 10
        '
        'StaCom
        '
        Me.StaCom.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.StaCom.HeaderText = "Command"
        Me.StaCom.Name = "StaCom"
        Me.StaCom.ReadOnly = True
        Me.StaCom.Width = 79
        '
        'StaPrm
        '
        Me.StaPrm.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StaPrm.HeaderText = "Parameter(s)"
        Me.StaPrm.Name = "StaPrm"
        '
        'StaBar
        '
        Me.StaBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.StaBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StaNew, Me.ToolStripSeparator4, Me.StaCmd, Me.StaAdd, Me.ToolStripSeparator3, Me.StaDel, Me.StaMup, Me.StaMdn})
        Me.StaBar.Location = New System.Drawing.Point(0, 0)
        Me.StaBar.Name = "StaBar"
        Me.StaBar.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.StaBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.StaBar.Size = New System.Drawing.Size(662, 26)
        Me.StaBar.TabIndex = 9
        '
        'StaNew
        '
        Me.StaNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StaNew.Image = CType(resources.GetObject("StaNew.Image"), System.Drawing.Image)
        Me.StaNew.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StaNew.ImageTransparentColor = System.Drawing.Color.White
        Me.StaNew.Name = "StaNew"
        Me.StaNew.Size = New System.Drawing.Size(23, 20)
        Me.StaNew.Text = "Clear List"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 23)
        '
        'StaCmd
        '
        Me.StaCmd.AutoSize = False
        Me.StaCmd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StaCmd.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.StaCmd.Items.AddRange(New Object() {"Delete", "Describe", "Export", "Import", "Rename", "Restore"})
        Me.StaCmd.Name = "StaCmd"
        Me.StaCmd.Size = New System.Drawing.Size(99, 23)
        Me.StaCmd.Sorted = True
        '
        'StaAdd
        '
        Me.StaAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StaAdd.Image = CType(resources.GetObject("StaAdd.Image"), System.Drawing.Image)
        Me.StaAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StaAdd.ImageTransparentColor = System.Drawing.Color.White
        Me.StaAdd.Name = "StaAdd"
        Me.StaAdd.Size = New System.Drawing.Size(23, 20)
        Me.StaAdd.Text = "Add Command"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'StaDel
        '
        Me.StaDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StaDel.Image = CType(resources.GetObject("StaDel.Image"), System.Drawing.Image)
        Me.StaDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StaDel.ImageTransparentColor = System.Drawing.Color.White
        Me.StaDel.Name = "StaDel"
        Me.StaDel.Size = New System.Drawing.Size(23, 20)
        Me.StaDel.Text = "Delete Row"
        '
        'StaMup
        '
        Me.StaMup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StaMup.Image = CType(resources.GetObject("StaMup.Image"), System.Drawing.Image)
        Me.StaMup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StaMup.ImageTransparentColor = System.Drawing.Color.White
        Me.StaMup.Name = "StaMup"
        Me.StaMup.Size = New System.Drawing.Size(23, 20)
        Me.StaMup.Text = "Move Up"
        '
        'StaMdn
        '
        Me.StaMdn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.StaMdn.Image = CType(resources.GetObject("StaMdn.Image"), System.Drawing.Image)
        Me.StaMdn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StaMdn.ImageTransparentColor = System.Drawing.Color.White
        Me.StaMdn.Name = "StaMdn"
        Me.StaMdn.Size = New System.Drawing.Size(23, 20)
        Me.StaMdn.Text = "Move Down"
        '
        '_Tables
        '
        Me._Tables.Controls.Add(Me.TablesResGrd)
        Me._Tables.Controls.Add(Me.TblBar)
        Me._Tables.Location = New System.Drawing.Point(4, 25)
        Me._Tables.Name = "_Tables"
        Me._Tables.Size = New System.Drawing.Size(662, 322)
        Me._Tables.TabIndex = 8
        Me._Tables.Text = "Tables"
        Me._Tables.UseVisualStyleBackColor = True
        '
        'TablesResGrd
        '
        Me.TablesResGrd.AllowUserToAddRows = False
        Me.TablesResGrd.AllowUserToDeleteRows = False
        Me.TablesResGrd.AllowUserToResizeColumns = False
        Me.TablesResGrd.AllowUserToResizeRows = False
        Me.TablesResGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TablesResGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.TablesResGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TablesResGrd.DefaultCellStyle = DataGridViewCellStyle10
        Me.TablesResGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TablesResGrd.Location = New System.Drawing.Point(0, 26)
        Me.TablesResGrd.Name = "TablesResGrd"
        Me.TablesResGrd.RowHeadersVisible = False
        Me.TablesResGrd.Size = New System.Drawing.Size(662, 296)
        Me.TablesResGrd.TabIndex = 6
        '
        'TblBar
        '
        Me.TblBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TablesObjTyp, Me.ToolStripSeparator2, Me.TablesClpCpy, Me.TablesFilSav, Me.TablesPrint, Me.TablesDrwTbl, Me.TablesExpExl, Me.TablesExpWrd})
        Me.TblBar.Location = New System.Drawing.Point(0, 0)
        Me.TblBar.Name = "TblBar"
        Me.TblBar.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.TblBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.TblBar.Size = New System.Drawing.Size(662, 26)
        Me.TblBar.TabIndex = 5
        '
        'TablesObjTyp
        '
        Me.TablesObjTyp.AutoSize = False
        Me.TablesObjTyp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TablesObjTyp.Enabled = False
        Me.TablesObjTyp.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.TablesObjTyp.Items.AddRange(New Object() {"AppID", "Block", "DimStyle", "Group", "Layer", "Layout", "Linetype", "Properties", "TableStyle", "TextStyle", "UCS", "View", "Xref"})
        Me.TablesObjTyp.Name = "TablesObjTyp"
        Me.TablesObjTyp.Size = New System.Drawing.Size(198, 23)
        Me.TablesObjTyp.Sorted = True
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 23)
        '
        'TablesClpCpy
        '
        Me.TablesClpCpy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesClpCpy.Image = CType(resources.GetObject("TablesClpCpy.Image"), System.Drawing.Image)
        Me.TablesClpCpy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesClpCpy.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesClpCpy.Name = "TablesClpCpy"
        Me.TablesClpCpy.Size = New System.Drawing.Size(23, 20)
        Me.TablesClpCpy.Text = "Copy to Clipboard"
        '
        'TablesFilSav
        '
        Me.TablesFilSav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesFilSav.Image = CType(resources.GetObject("TablesFilSav.Image"), System.Drawing.Image)
        Me.TablesFilSav.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesFilSav.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesFilSav.Name = "TablesFilSav"
        Me.TablesFilSav.Size = New System.Drawing.Size(23, 20)
        Me.TablesFilSav.Text = "Save"
        '
        'TablesPrint
        '
        Me.TablesPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesPrint.Image = CType(resources.GetObject("TablesPrint.Image"), System.Drawing.Image)
        Me.TablesPrint.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesPrint.Name = "TablesPrint"
        Me.TablesPrint.Size = New System.Drawing.Size(23, 20)
        Me.TablesPrint.Text = "Print"
        '
        'TablesDrwTbl
        '
        Me.TablesDrwTbl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesDrwTbl.Image = CType(resources.GetObject("TablesDrwTbl.Image"), System.Drawing.Image)
        Me.TablesDrwTbl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesDrwTbl.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesDrwTbl.Name = "TablesDrwTbl"
        Me.TablesDrwTbl.Size = New System.Drawing.Size(23, 20)
        Me.TablesDrwTbl.Text = "Place as Table"
        '
        'TablesExpExl
        '
        Me.TablesExpExl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesExpExl.Image = CType(resources.GetObject("TablesExpExl.Image"), System.Drawing.Image)
        Me.TablesExpExl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesExpExl.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesExpExl.Name = "TablesExpExl"
        Me.TablesExpExl.Size = New System.Drawing.Size(23, 20)
        Me.TablesExpExl.Text = "Export To Excel"
        '
        'TablesExpWrd
        '
        Me.TablesExpWrd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TablesExpWrd.Image = CType(resources.GetObject("TablesExpWrd.Image"), System.Drawing.Image)
        Me.TablesExpWrd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TablesExpWrd.ImageTransparentColor = System.Drawing.Color.White
        Me.TablesExpWrd.Name = "TablesExpWrd"
        Me.TablesExpWrd.Size = New System.Drawing.Size(23, 20)
        Me.TablesExpWrd.Text = "Export to Word"
        '
        'PreDat
        '
        Me.PreDat.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.PreDat.AutoSize = True
        Me.PreDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PreDat.Location = New System.Drawing.Point(159, 4)
        Me.PreDat.Name = "PreDat"
        Me.PreDat.Size = New System.Drawing.Size(147, 18)
        Me.PreDat.TabIndex = 7
        Me.PreDat.Text = "Preserve File Date/Time"
        Me.PreDat.UseVisualStyleBackColor = True
        '
        'DwgBak
        '
        Me.DwgBak.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.DwgBak.AutoSize = True
        Me.DwgBak.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DwgBak.Location = New System.Drawing.Point(3, 4)
        Me.DwgBak.Name = "DwgBak"
        Me.DwgBak.Size = New System.Drawing.Size(150, 18)
        Me.DwgBak.TabIndex = 6
        Me.DwgBak.Text = "Backup Existing Drawing"
        Me.DwgBak.UseVisualStyleBackColor = True
        '
        'CmdLst
        '
        Me.CmdLst.BackColor = System.Drawing.SystemColors.Control
        Me.CmdLst.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CmdLst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdLst.FormattingEnabled = True
        Me.CmdLst.Location = New System.Drawing.Point(3, 30)
        Me.CmdLst.Name = "CmdLst"
        Me.CmdLst.Size = New System.Drawing.Size(57, 204)
        Me.CmdLst.TabIndex = 0
        '
        'CmdFrm
        '
        Me.CmdFrm.AutoSize = True
        Me.CmdFrm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdFrm.Controls.Add(Me.CmdLyo)
        Me.CmdFrm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdFrm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CmdFrm.Location = New System.Drawing.Point(3, 3)
        Me.CmdFrm.Name = "CmdFrm"
        Me.CmdFrm.Padding = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.CmdFrm.Size = New System.Drawing.Size(93, 259)
        Me.CmdFrm.TabIndex = 5
        Me.CmdFrm.TabStop = False
        Me.CmdFrm.Text = "Process List"
        '
        'CmdLyo
        '
        Me.CmdLyo.AutoSize = True
        Me.CmdLyo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CmdLyo.ColumnCount = 2
        Me.CmdLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CmdLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.CmdLyo.Controls.Add(Me.CmdLst, 0, 1)
        Me.CmdLyo.Controls.Add(Me.CmdNam, 0, 0)
        Me.CmdLyo.Controls.Add(Me.CmdBar, 1, 1)
        Me.CmdLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CmdLyo.Location = New System.Drawing.Point(3, 19)
        Me.CmdLyo.Name = "CmdLyo"
        Me.CmdLyo.RowCount = 2
        Me.CmdLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.CmdLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.CmdLyo.Size = New System.Drawing.Size(87, 237)
        Me.CmdLyo.TabIndex = 1
        '
        'CmdNam
        '
        Me.CmdNam.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmdLyo.SetColumnSpan(Me.CmdNam, 2)
        Me.CmdNam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmdNam.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CmdNam.FormattingEnabled = True
        Me.CmdNam.Items.AddRange(New Object() {"Blocks", "Extract", "Layer", "PropSet", "Purge", "Redefine", "Rename", "Repath", "Replace", "SetVar", "States", "Tables"})
        Me.CmdNam.Location = New System.Drawing.Point(3, 3)
        Me.CmdNam.Name = "CmdNam"
        Me.CmdNam.Size = New System.Drawing.Size(81, 21)
        Me.CmdNam.Sorted = True
        Me.CmdNam.TabIndex = 1
        '
        'CmdBar
        '
        Me.CmdBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.CmdBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdDel, Me.CmdMup, Me.CmdMdn})
        Me.CmdBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.CmdBar.Location = New System.Drawing.Point(63, 27)
        Me.CmdBar.Name = "CmdBar"
        Me.CmdBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.CmdBar.Size = New System.Drawing.Size(24, 94)
        Me.CmdBar.TabIndex = 2
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Image = CType(resources.GetObject("CmdAdd.Image"), System.Drawing.Image)
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.ImageTransparentColor = System.Drawing.Color.White
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(22, 20)
        Me.CmdAdd.Text = "Add Process"
        '
        'CmdDel
        '
        Me.CmdDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDel.Image = CType(resources.GetObject("CmdDel.Image"), System.Drawing.Image)
        Me.CmdDel.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDel.ImageTransparentColor = System.Drawing.Color.White
        Me.CmdDel.Name = "CmdDel"
        Me.CmdDel.Size = New System.Drawing.Size(22, 20)
        Me.CmdDel.Text = "Delete Process"
        '
        'CmdMup
        '
        Me.CmdMup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMup.Image = CType(resources.GetObject("CmdMup.Image"), System.Drawing.Image)
        Me.CmdMup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdMup.ImageTransparentColor = System.Drawing.Color.White
        Me.CmdMup.Name = "CmdMup"
        Me.CmdMup.Size = New System.Drawing.Size(22, 20)
        Me.CmdMup.Text = "Move Up"
        '
        'CmdMdn
        '
        Me.CmdMdn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdMdn.Image = CType(resources.GetObject("CmdMdn.Image"), System.Drawing.Image)
        Me.CmdMdn.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdMdn.ImageTransparentColor = System.Drawing.Color.White
        Me.CmdMdn.Name = "CmdMdn"
        Me.CmdMdn.Size = New System.Drawing.Size(22, 20)
        Me.CmdMdn.Text = "Move Down"
        '
        'StartStop
        '
        Me.StartStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StartStop.AutoSize = True
        Me.StartStop.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.StartStop.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.StartStop.Location = New System.Drawing.Point(3, 303)
        Me.StartStop.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.StartStop.Name = "StartStop"
        Me.StartStop.Size = New System.Drawing.Size(93, 22)
        Me.StartStop.TabIndex = 2
        Me.StartStop.Text = "Start"
        Me.StartStop.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel.AutoSize = True
        Me.Cancel.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel.Location = New System.Drawing.Point(3, 354)
        Me.Cancel.Margin = New System.Windows.Forms.Padding(3, 1, 3, 0)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(93, 22)
        Me.Cancel.TabIndex = 4
        Me.Cancel.Text = "Exit"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'Help
        '
        Me.Help.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Help.AutoSize = True
        Me.Help.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Help.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Help.Location = New System.Drawing.Point(3, 329)
        Me.Help.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(93, 22)
        Me.Help.TabIndex = 3
        Me.Help.Text = "Help"
        Me.Help.UseVisualStyleBackColor = True
        '
        'Status
        '
        Me.Status.AutoSize = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OvrBar})
        Me.Status.Location = New System.Drawing.Point(3, 576)
        Me.Status.Name = "Status"
        Me.Status.Size = New System.Drawing.Size(784, 16)
        Me.Status.SizingGrip = False
        Me.Status.TabIndex = 19
        Me.Status.Text = "StatusStrip1"
        '
        'OvrBar
        '
        Me.OvrBar.AutoSize = False
        Me.OvrBar.Margin = New System.Windows.Forms.Padding(1, 6, 1, 0)
        Me.OvrBar.Name = "OvrBar"
        Me.OvrBar.Size = New System.Drawing.Size(450, 10)
        '
        'FrmLyo
        '
        Me.FrmLyo.AutoSize = True
        Me.FrmLyo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FrmLyo.ColumnCount = 2
        Me.FrmLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FrmLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.FrmLyo.Controls.Add(Me.ProLyo, 1, 1)
        Me.FrmLyo.Controls.Add(Me.BotPan, 0, 2)
        Me.FrmLyo.Controls.Add(Me.PrcFrm, 0, 1)
        Me.FrmLyo.Controls.Add(Me.DwgLst, 0, 0)
        Me.FrmLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrmLyo.Location = New System.Drawing.Point(3, 0)
        Me.FrmLyo.Name = "FrmLyo"
        Me.FrmLyo.RowCount = 3
        Me.FrmLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.FrmLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FrmLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.FrmLyo.Size = New System.Drawing.Size(784, 576)
        Me.FrmLyo.TabIndex = 21
        '
        'ProLyo
        '
        Me.ProLyo.AutoSize = True
        Me.ProLyo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ProLyo.ColumnCount = 1
        Me.ProLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.ProLyo.Controls.Add(Me.DwgVer, 0, 2)
        Me.ProLyo.Controls.Add(Me.StartStop, 0, 3)
        Me.ProLyo.Controls.Add(Me.Help, 0, 4)
        Me.ProLyo.Controls.Add(Me.Cancel, 0, 5)
        Me.ProLyo.Controls.Add(Me.CmdFrm, 0, 0)
        Me.ProLyo.Controls.Add(Me.DwgLab, 0, 1)
        Me.ProLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ProLyo.Location = New System.Drawing.Point(685, 174)
        Me.ProLyo.Margin = New System.Windows.Forms.Padding(0)
        Me.ProLyo.Name = "ProLyo"
        Me.ProLyo.RowCount = 6
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ProLyo.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ProLyo.Size = New System.Drawing.Size(99, 376)
        Me.ProLyo.TabIndex = 22
        '
        'DwgVer
        '
        Me.DwgVer.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DwgVer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.DwgVer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DwgVer.FormattingEnabled = True
        Me.DwgVer.Location = New System.Drawing.Point(3, 279)
        Me.DwgVer.Margin = New System.Windows.Forms.Padding(3, 1, 3, 1)
        Me.DwgVer.Name = "DwgVer"
        Me.DwgVer.Size = New System.Drawing.Size(93, 21)
        Me.DwgVer.TabIndex = 22
        '
        'DwgLab
        '
        Me.DwgLab.AutoSize = True
        Me.DwgLab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DwgLab.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DwgLab.Location = New System.Drawing.Point(3, 265)
        Me.DwgLab.Name = "DwgLab"
        Me.DwgLab.Size = New System.Drawing.Size(93, 13)
        Me.DwgLab.TabIndex = 23
        Me.DwgLab.Text = "Save As Version:"
        Me.DwgLab.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BotPan
        '
        Me.FrmLyo.SetColumnSpan(Me.BotPan, 2)
        Me.BotPan.Controls.Add(Me.BotLyo)
        Me.BotPan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BotPan.Location = New System.Drawing.Point(0, 550)
        Me.BotPan.Margin = New System.Windows.Forms.Padding(0)
        Me.BotPan.Name = "BotPan"
        Me.BotPan.Size = New System.Drawing.Size(784, 26)
        Me.BotPan.TabIndex = 0
        '
        'BotLyo
        '
        Me.BotLyo.AutoSize = True
        Me.BotLyo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BotLyo.ColumnCount = 3
        Me.BotLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.BotLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.BotLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.BotLyo.Controls.Add(Me.DwgBak, 0, 0)
        Me.BotLyo.Controls.Add(Me.CreLog, 2, 0)
        Me.BotLyo.Controls.Add(Me.PreDat, 1, 0)
        Me.BotLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BotLyo.Location = New System.Drawing.Point(0, 0)
        Me.BotLyo.Name = "BotLyo"
        Me.BotLyo.RowCount = 1
        Me.BotLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.BotLyo.Size = New System.Drawing.Size(784, 26)
        Me.BotLyo.TabIndex = 22
        '
        'CreLog
        '
        Me.CreLog.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CreLog.AutoSize = True
        Me.CreLog.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CreLog.Location = New System.Drawing.Point(312, 4)
        Me.CreLog.Name = "CreLog"
        Me.CreLog.Size = New System.Drawing.Size(114, 18)
        Me.CreLog.TabIndex = 21
        Me.CreLog.Text = "Create Log File(s)"
        Me.CreLog.UseVisualStyleBackColor = True
        '
        'PrcFrm
        '
        Me.PrcFrm.AutoSize = True
        Me.PrcFrm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PrcFrm.Controls.Add(Me.TabCon)
        Me.PrcFrm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PrcFrm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.PrcFrm.Location = New System.Drawing.Point(3, 177)
        Me.PrcFrm.Name = "PrcFrm"
        Me.PrcFrm.Padding = New System.Windows.Forms.Padding(6, 3, 3, 3)
        Me.PrcFrm.Size = New System.Drawing.Size(679, 370)
        Me.PrcFrm.TabIndex = 1
        Me.PrcFrm.TabStop = False
        Me.PrcFrm.Text = "Processes && Settings"
        '
        'DwgLst
        '
        Me.DwgLst.AutoSize = True
        Me.FrmLyo.SetColumnSpan(Me.DwgLst, 2)
        Me.DwgLst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DwgLst.Location = New System.Drawing.Point(3, 3)
        Me.DwgLst.Name = "DwgLst"
        Me.DwgLst.Size = New System.Drawing.Size(778, 168)
        Me.DwgLst.TabIndex = 23
        '
        'DwgProcess
        '
        Me.AcceptButton = Me.StartStop
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(790, 595)
        Me.Controls.Add(Me.FrmLyo)
        Me.Controls.Add(Me.Status)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(800, 625)
        Me.Name = "DwgProcess"
        Me.Padding = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ToolPac Drawing "
        Me.TabCon.ResumeLayout(False)
        Me._Blocks.ResumeLayout(False)
        Me.BlkLyo.ResumeLayout(False)
        Me.BlkLyo.PerformLayout()
        Me.BlkCntBar.ResumeLayout(False)
        Me.BlkCntBar.PerformLayout()
        Me.BlkResBar.ResumeLayout(False)
        Me.BlkResBar.PerformLayout()
        CType(Me.BlocksDetGrd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlocksCntGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Delete.ResumeLayout(False)
        Me.DelFrm.ResumeLayout(False)
        Me.DelLyo.ResumeLayout(False)
        Me.DelLyo.PerformLayout()
        Me.DelBar.ResumeLayout(False)
        Me.DelBar.PerformLayout()
        Me._Extract.ResumeLayout(False)
        Me._Extract.PerformLayout()
        Me.ExtractLayout0.ResumeLayout(False)
        Me.ExtractLayout0.PerformLayout()
        Me.ExtRes.ResumeLayout(False)
        Me.ExtRes.PerformLayout()
        Me.ExtractLayout1.ResumeLayout(False)
        Me.ExtractLayout1.PerformLayout()
        Me.ExtPrp.ResumeLayout(False)
        Me.ExtPrp.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ExtObj.ResumeLayout(False)
        Me.ExtObj.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me._Layer.ResumeLayout(False)
        Me.LayerLayout.ResumeLayout(False)
        CType(Me.LayerPrcGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me._PropSet.ResumeLayout(False)
        Me.PrpLyo.ResumeLayout(False)
        Me.PrpLyo.PerformLayout()
        CType(Me.PrpGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrpBar.ResumeLayout(False)
        Me.PrpBar.PerformLayout()
        CType(Me.PrpDat, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Purge.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.PurTbl.ResumeLayout(False)
        Me.PurTbl.PerformLayout()
        Me.DicPan.ResumeLayout(False)
        Me.DicLyo.ResumeLayout(False)
        Me.DicLyo.PerformLayout()
        Me.GrpPan.ResumeLayout(False)
        Me.GrpPan.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Frame8.ResumeLayout(False)
        Me.Frame8.PerformLayout()
        Me._Redefine.ResumeLayout(False)
        Me._Redefine.PerformLayout()
        CType(Me.RedGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RedBar.ResumeLayout(False)
        Me.RedBar.PerformLayout()
        Me._Rename.ResumeLayout(False)
        Me.RenameLayout.ResumeLayout(False)
        CType(Me.RenGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Repath.ResumeLayout(False)
        Me.RepathLayout.ResumeLayout(False)
        CType(Me.RepathPrcGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me._Replace.ResumeLayout(False)
        Me.ReplaceLayout.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        CType(Me.ReplaceRepGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.AssignLayout.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.ReplaceFndGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me._SetVar.ResumeLayout(False)
        Me._SetVar.PerformLayout()
        CType(Me.VarGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VarBar.ResumeLayout(False)
        Me.VarBar.PerformLayout()
        Me._States.ResumeLayout(False)
        Me._States.PerformLayout()
        CType(Me.StaGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StaBar.ResumeLayout(False)
        Me.StaBar.PerformLayout()
        Me._Tables.ResumeLayout(False)
        Me._Tables.PerformLayout()
        CType(Me.TablesResGrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblBar.ResumeLayout(False)
        Me.TblBar.PerformLayout()
        Me.CmdFrm.ResumeLayout(False)
        Me.CmdFrm.PerformLayout()
        Me.CmdLyo.ResumeLayout(False)
        Me.CmdLyo.PerformLayout()
        Me.CmdBar.ResumeLayout(False)
        Me.CmdBar.PerformLayout()
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.FrmLyo.ResumeLayout(False)
        Me.FrmLyo.PerformLayout()
        Me.ProLyo.ResumeLayout(False)
        Me.ProLyo.PerformLayout()
        Me.BotPan.ResumeLayout(False)
        Me.BotPan.PerformLayout()
        Me.BotLyo.ResumeLayout(False)
        Me.BotLyo.PerformLayout()
        Me.PrcFrm.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
