<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DwgProcess
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DwgProcess))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabCon = New System.Windows.Forms.TabControl()
        Me._Blocks = New System.Windows.Forms.TabPage()
        Me.BlkLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.BlkCntBar = New System.Windows.Forms.ToolStrip()
        Me.BlocksCntCpy = New System.Windows.Forms.ToolStripButton()
        Me.BlocksCntSav = New System.Windows.Forms.ToolStripButton()
        Me.BlocksCntPrt = New System.Windows.Forms.ToolStripButton()
        Me.BlocksCntTbl = New System.Windows.Forms.ToolStripButton()
        Me.BlocksCntExl = New System.Windows.Forms.ToolStripButton()
        Me.BlocksCntWrd = New System.Windows.Forms.ToolStripButton()
        Me.BlkResBar = New System.Windows.Forms.ToolStrip()
        Me.BlocksDetSel = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BlocksDetCpy = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetSav = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetPrt = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetTbl = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetExl = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetWrd = New System.Windows.Forms.ToolStripButton()
        Me.BlocksDetGrd = New System.Windows.Forms.DataGridView()
        Me.BlocksCntGrd = New System.Windows.Forms.DataGridView()
        Me.BlkCntNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BlkCntTot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Delete = New System.Windows.Forms.TabPage()
        Me.DelFrm = New System.Windows.Forms.GroupBox()
        Me.DelLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.DelBar = New System.Windows.Forms.ToolStrip()
        Me.DelBarLod = New System.Windows.Forms.ToolStripButton()
        Me.DelBarSav = New System.Windows.Forms.ToolStripButton()
        Me.DelBlkTog = New System.Windows.Forms.CheckBox()
        Me.DelBlkFld = New System.Windows.Forms.TextBox()
        Me._Extract = New System.Windows.Forms.TabPage()
        Me.ExtractLayout0 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExtRes = New System.Windows.Forms.GroupBox()
        Me.ExtractLayout1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExtractResults = New System.Windows.Forms.RichTextBox()
        Me.ExtractCopy = New System.Windows.Forms.Button()
        Me.ExtractSave = New System.Windows.Forms.Button()
        Me.ExtPrp = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExtTit = New System.Windows.Forms.CheckBox()
        Me.ExtCus = New System.Windows.Forms.CheckBox()
        Me.ExtSub = New System.Windows.Forms.CheckBox()
        Me.ExtLsb = New System.Windows.Forms.CheckBox()
        Me.ExtCom = New System.Windows.Forms.CheckBox()
        Me.ExtKey = New System.Windows.Forms.CheckBox()
        Me.ExtAut = New System.Windows.Forms.CheckBox()
        Me.ExtRev = New System.Windows.Forms.CheckBox()
        Me.ExtObj = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ExtTxt = New System.Windows.Forms.CheckBox()
        Me.ExtTbl = New System.Windows.Forms.CheckBox()
        Me.ExtMtx = New System.Windows.Forms.CheckBox()
        Me.ExtLea = New System.Windows.Forms.CheckBox()
        Me.ExtDim = New System.Windows.Forms.CheckBox()
        Me.ExtAtt = New System.Windows.Forms.CheckBox()
        Me.ExtMle = New System.Windows.Forms.CheckBox()
        Me._Layer = New System.Windows.Forms.TabPage()
        Me.LayerLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.LayerRowAdd = New System.Windows.Forms.Button()
        Me.LayerPrcGrd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._On = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Freeze = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Lock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Color = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Linetype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Lineweight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._PlotStyle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Plot = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._Desc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LayerFilSav = New System.Windows.Forms.Button()
        Me.LayerRowDel = New System.Windows.Forms.Button()
        Me.LayerDatSel = New System.Windows.Forms.Button()
        Me.LayerFilLod = New System.Windows.Forms.Button()
        Me.LayerDatClr = New System.Windows.Forms.Button()
        Me._PropSet = New System.Windows.Forms.TabPage()
        Me.PrpLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.PrpGrd = New System.Windows.Forms.DataGridView()
        Me.PrpNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrpVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrpFL8 = New System.Windows.Forms.TextBox()
        Me.PrpFL7 = New System.Windows.Forms.TextBox()
        Me.PrpFL6 = New System.Windows.Forms.TextBox()
        Me.PrpRev = New System.Windows.Forms.CheckBox()
        Me.PrpFL5 = New System.Windows.Forms.TextBox()
        Me.PrpLsb = New System.Windows.Forms.CheckBox()
        Me.PrpHlb = New System.Windows.Forms.CheckBox()
        Me.PrpFL4 = New System.Windows.Forms.TextBox()
        Me.PrpFL3 = New System.Windows.Forms.TextBox()
        Me.PrpFL2 = New System.Windows.Forms.TextBox()
        Me.PrpTit = New System.Windows.Forms.CheckBox()
        Me.PrpCom = New System.Windows.Forms.CheckBox()
        Me.PrpFL1 = New System.Windows.Forms.TextBox()
        Me.PrpSub = New System.Windows.Forms.CheckBox()
        Me.PrpAut = New System.Windows.Forms.CheckBox()
        Me.PrpKey = New System.Windows.Forms.CheckBox()
        Me.PrpBar = New System.Windows.Forms.ToolStrip()
        Me.PrpAcq = New System.Windows.Forms.ToolStripButton()
        Me.PrpClp = New System.Windows.Forms.ToolStripButton()
        Me.PrpDat = New System.Windows.Forms.DataGridView()
        Me._Purge = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PurTbl = New System.Windows.Forms.TableLayoutPanel()
        Me.DicPan = New System.Windows.Forms.Panel()
        Me.DicLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.PurExc = New System.Windows.Forms.TextBox()
        Me.PurAll = New System.Windows.Forms.RadioButton()
        Me.PurSpc = New System.Windows.Forms.RadioButton()
        Me.PurInc = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PurSty = New System.Windows.Forms.CheckBox()
        Me.PurDot = New System.Windows.Forms.CheckBox()
        Me.PurDic = New System.Windows.Forms.CheckBox()
        Me.PurAnn = New System.Windows.Forms.CheckBox()
        Me.PurUcs = New System.Windows.Forms.CheckBox()
        Me.PurGrp = New System.Windows.Forms.CheckBox()
        Me.PurVue = New System.Windows.Forms.CheckBox()
        Me.PurDim = New System.Windows.Forms.CheckBox()
        Me.PurLay = New System.Windows.Forms.CheckBox()
        Me.PurAid = New System.Windows.Forms.CheckBox()
        Me.PurBlk = New System.Windows.Forms.CheckBox()
        Me.PurLtp = New System.Windows.Forms.CheckBox()
        Me.PurPcf = New System.Windows.Forms.CheckBox()
        Me.PurDep = New System.Windows.Forms.CheckBox()
        Me.GrpPan = New System.Windows.Forms.Panel()
        Me.PurGrA = New System.Windows.Forms.RadioButton()
        Me.PurGrE = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.PurEmp = New System.Windows.Forms.CheckBox()
        Me.PurZer = New System.Windows.Forms.CheckBox()
        Me.PurFlt = New System.Windows.Forms.CheckBox()
        Me.PurSta = New System.Windows.Forms.CheckBox()
        Me.PurLmn = New System.Windows.Forms.CheckBox()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.PurBla = New System.Windows.Forms.CheckBox()
        Me._Redefine = New System.Windows.Forms.TabPage()
        Me.RedGrd = New System.Windows.Forms.DataGridView()
        Me.RedBlk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RedFil = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RedBar = New System.Windows.Forms.ToolStrip()
        Me.RedNew = New System.Windows.Forms.ToolStripButton()
        Me.RedAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.RedIns = New System.Windows.Forms.ToolStripButton()
        Me._Rename = New System.Windows.Forms.TabPage()
        Me.RenameLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.RenAdd = New System.Windows.Forms.Button()
        Me.RenGrd = New System.Windows.Forms.DataGridView()
        Me._Object = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me._OldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._NewName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RenSav = New System.Windows.Forms.Button()
        Me.RenDel = New System.Windows.Forms.Button()
        Me.RenSel = New System.Windows.Forms.Button()
        Me.RenLod = New System.Windows.Forms.Button()
        Me.RenClr = New System.Windows.Forms.Button()
        Me._Repath = New System.Windows.Forms.TabPage()
        Me.RepathLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.RepathRowAdd = New System.Windows.Forms.Button()
        Me.RepathPrcGrd = New System.Windows.Forms.DataGridView()
        Me._RepathObject = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me._RepathMatch = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me._RepathFind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._RepathReplace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RepathFilSav = New System.Windows.Forms.Button()
        Me.RepathRowDel = New System.Windows.Forms.Button()
        Me.RepathFilLod = New System.Windows.Forms.Button()
        Me.RepathRowClr = New System.Windows.Forms.Button()
        Me._Replace = New System.Windows.Forms.TabPage()
        Me.ReplaceLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.ReplaceRepGrd = New System.Windows.Forms.DataGridView()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ReplacePrcLst = New System.Windows.Forms.ListBox()
        Me.AssignLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ReplaceLoad = New System.Windows.Forms.Button()
        Me.ReplaceSave = New System.Windows.Forms.Button()
        Me.ReplaceSort = New System.Windows.Forms.Button()
        Me.ReplaceAdd = New System.Windows.Forms.Button()
        Me.ReplaceDelete = New System.Windows.Forms.Button()
        Me.ReplaceClear = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RepObjTyp = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ReplaceFndGrd = New System.Windows.Forms.DataGridView()
        Me._Field = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me._Operator = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me._Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._SetVar = New System.Windows.Forms.TabPage()
        Me.VarGrd = New System.Windows.Forms.DataGridView()
        Me.VarNam = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.VarVal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VarBar = New System.Windows.Forms.ToolStrip()
        Me.VarNew = New System.Windows.Forms.ToolStripButton()
        Me.VarLod = New System.Windows.Forms.ToolStripButton()
        Me.VarSav = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.VarGet = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.VarAdd = New System.Windows.Forms.ToolStripButton()
        Me.VarDel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.VarPrt = New System.Windows.Forms.ToolStripButton()
        Me._States = New System.Windows.Forms.TabPage()
        Me.StaGrd = New System.Windows.Forms.DataGridView()
        Me.StaCom = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaPrm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StaBar = New System.Windows.Forms.ToolStrip()
        Me.StaNew = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.StaCmd = New System.Windows.Forms.ToolStripComboBox()
        Me.StaAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.StaDel = New System.Windows.Forms.ToolStripButton()
        Me.StaMup = New System.Windows.Forms.ToolStripButton()
        Me.StaMdn = New System.Windows.Forms.ToolStripButton()
        Me._Tables = New System.Windows.Forms.TabPage()
        Me.TablesResGrd = New System.Windows.Forms.DataGridView()
        Me.TblBar = New System.Windows.Forms.ToolStrip()
        Me.TablesObjTyp = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.TablesClpCpy = New System.Windows.Forms.ToolStripButton()
        Me.TablesFilSav = New System.Windows.Forms.ToolStripButton()
        Me.TablesPrint = New System.Windows.Forms.ToolStripButton()
        Me.TablesDrwTbl = New System.Windows.Forms.ToolStripButton()
        Me.TablesExpExl = New System.Windows.Forms.ToolStripButton()
        Me.TablesExpWrd = New System.Windows.Forms.ToolStripButton()
        Me.PreDat = New System.Windows.Forms.CheckBox()
        Me.DwgBak = New System.Windows.Forms.CheckBox()
        Me.CmdLst = New System.Windows.Forms.ListBox()
        Me.CmdFrm = New System.Windows.Forms.GroupBox()
        Me.CmdLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.CmdNam = New System.Windows.Forms.ComboBox()
        Me.CmdBar = New System.Windows.Forms.ToolStrip()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdDel = New System.Windows.Forms.ToolStripButton()
        Me.CmdMup = New System.Windows.Forms.ToolStripButton()
        Me.CmdMdn = New System.Windows.Forms.ToolStripButton()
        Me.StartStop = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.Help = New System.Windows.Forms.Button()
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.OvrBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.FrmLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.ProLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.DwgVer = New System.Windows.Forms.ComboBox()
        Me.DwgLab = New System.Windows.Forms.Label()
        Me.BotPan = New System.Windows.Forms.Panel()
        Me.BotLyo = New System.Windows.Forms.TableLayoutPanel()
        Me.CreLog = New System.Windows.Forms.CheckBox()
        Me.PrcFrm = New System.Windows.Forms.GroupBox()
        Me.DwgLst = New ToolPac.CtlDwgProc()
        Me.TabCon.SuspendLayout()
        Me._Blocks.SuspendLayout()
        Me.BlkLyo.SuspendLayout()
        Me.BlkCntBar.SuspendLayout()
        Me.BlkResBar.SuspendLayout()
        CType(Me.BlocksDetGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlocksCntGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Delete.SuspendLayout()
        Me.DelFrm.SuspendLayout()
        Me.DelLyo.SuspendLayout()
        Me.DelBar.SuspendLayout()
        Me._Extract.SuspendLayout()
        Me.ExtractLayout0.SuspendLayout()
        Me.ExtRes.SuspendLayout()
        Me.ExtractLayout1.SuspendLayout()
        Me.ExtPrp.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ExtObj.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me._Layer.SuspendLayout()
        Me.LayerLayout.SuspendLayout()
        CType(Me.LayerPrcGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._PropSet.SuspendLayout()
        Me.PrpLyo.SuspendLayout()
        CType(Me.PrpGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrpBar.SuspendLayout()
        CType(Me.PrpDat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Purge.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PurTbl.SuspendLayout()
        Me.DicPan.SuspendLayout()
        Me.DicLyo.SuspendLayout()
        Me.GrpPan.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Frame8.SuspendLayout()
        Me._Redefine.SuspendLayout()
        CType(Me.RedGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RedBar.SuspendLayout()
        Me._Rename.SuspendLayout()
        Me.RenameLayout.SuspendLayout()
        CType(Me.RenGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Repath.SuspendLayout()
        Me.RepathLayout.SuspendLayout()
        CType(Me.RepathPrcGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._Replace.SuspendLayout()
        Me.ReplaceLayout.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.ReplaceRepGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.AssignLayout.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.ReplaceFndGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._SetVar.SuspendLayout()
        CType(Me.VarGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VarBar.SuspendLayout()
        Me._States.SuspendLayout()
        CType(Me.StaGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StaBar.SuspendLayout()
        Me._Tables.SuspendLayout()
        CType(Me.TablesResGrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblBar.SuspendLayout()
        Me.CmdFrm.SuspendLayout()
        Me.CmdLyo.SuspendLayout()
        Me.CmdBar.SuspendLayout()
        Me.Status.SuspendLayout()
        Me.FrmLyo.SuspendLayout()
        Me.ProLyo.SuspendLayout()
        Me.BotPan.SuspendLayout()
        Me.BotLyo.SuspendLayout()
        Me.PrcFrm.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabCon
        '
        Me.TabCon.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabCon.Controls.Add(Me._Blocks)
        Me.TabCon.Controls.Add(Me._Delete)
        Me.TabCon.Controls.Add(Me._Extract)
        Me.TabCon.Controls.Add(Me._Layer)
        Me.TabCon.Controls.Add(Me._PropSet)
        Me.TabCon.Controls.Add(Me._Purge)
        Me.TabCon.Controls.Add(Me._Redefine)
        Me.TabCon.Controls.Add(Me._Rename)
        Me.TabCon.Controls.Add(Me._Repath)
        Me.TabCon.Controls.Add(Me._Replace)
        Me.TabCon.Controls.Add(Me._SetVar)
        Me.TabCon.Controls.Add(Me._States)
        Me.TabCon.Controls.Add(Me._Tables)
        Me.TabCon.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabCon.Location = New System.Drawing.Point(6, 16)
        Me.TabCon.Name = "TabCon"
        Me.TabCon.Padding = New System.Drawing.Point(0, 0)
        Me.TabCon.SelectedIndex = 0
        Me.TabCon.Size = New System.Drawing.Size(670, 351)
        Me.TabCon.TabIndex = 11
        '
        '_Blocks
        '
        Me._Blocks.Controls.Add(Me.BlkLyo)
        Me._Blocks.Location = New System.Drawing.Point(4, 25)
        Me._Blocks.Name = "_Blocks"
        Me._Blocks.Size = New System.Drawing.Size(662, 322)
        Me._Blocks.TabIndex = 9
        Me._Blocks.Text = "Blocks"
        Me._Blocks.UseVisualStyleBackColor = True
        '
        'BlkLyo
        '
        Me.BlkLyo.ColumnCount = 2
        Me.BlkLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.BlkLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.BlkLyo.Controls.Add(Me.BlkCntBar, 0, 0)
        Me.BlkLyo.Controls.Add(Me.BlkResBar, 1, 0)
        Me.BlkLyo.Controls.Add(Me.BlocksDetGrd, 1, 1)
        Me.BlkLyo.Controls.Add(Me.BlocksCntGrd, 0, 1)
        Me.BlkLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlkLyo.Location = New System.Drawing.Point(0, 0)
        Me.BlkLyo.Name = "BlkLyo"
        Me.BlkLyo.RowCount = 2
        Me.BlkLyo.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.BlkLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.BlkLyo.Size = New System.Drawing.Size(662, 322)
        Me.BlkLyo.TabIndex = 9
        '
        'BlkCntBar
        '
        Me.BlkCntBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlkCntBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BlkCntBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlocksCntCpy, Me.BlocksCntSav, Me.BlocksCntPrt, Me.BlocksCntTbl, Me.BlocksCntExl, Me.BlocksCntWrd})
        Me.BlkCntBar.Location = New System.Drawing.Point(0, 0)
        Me.BlkCntBar.Name = "BlkCntBar"
        Me.BlkCntBar.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BlkCntBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BlkCntBar.Size = New System.Drawing.Size(200, 26)
        Me.BlkCntBar.TabIndex = 9
        '
        'BlocksCntCpy
        '
        Me.BlocksCntCpy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntCpy.Image = CType(resources.GetObject("BlocksCntCpy.Image"), System.Drawing.Image)
        Me.BlocksCntCpy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntCpy.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntCpy.Name = "BlocksCntCpy"
        Me.BlocksCntCpy.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntCpy.Text = "Copy to Clipboard"
        '
        'BlocksCntSav
        '
        Me.BlocksCntSav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntSav.Image = CType(resources.GetObject("BlocksCntSav.Image"), System.Drawing.Image)
        Me.BlocksCntSav.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntSav.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntSav.Name = "BlocksCntSav"
        Me.BlocksCntSav.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntSav.Text = "Save"
        '
        'BlocksCntPrt
        '
        Me.BlocksCntPrt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntPrt.Image = CType(resources.GetObject("BlocksCntPrt.Image"), System.Drawing.Image)
        Me.BlocksCntPrt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntPrt.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntPrt.Name = "BlocksCntPrt"
        Me.BlocksCntPrt.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntPrt.Text = "Print"
        '
        'BlocksCntTbl
        '
        Me.BlocksCntTbl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntTbl.Image = CType(resources.GetObject("BlocksCntTbl.Image"), System.Drawing.Image)
        Me.BlocksCntTbl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntTbl.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntTbl.Name = "BlocksCntTbl"
        Me.BlocksCntTbl.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntTbl.Text = "Place as Table"
        '
        'BlocksCntExl
        '
        Me.BlocksCntExl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntExl.Image = CType(resources.GetObject("BlocksCntExl.Image"), System.Drawing.Image)
        Me.BlocksCntExl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntExl.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntExl.Name = "BlocksCntExl"
        Me.BlocksCntExl.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntExl.Text = "Export To Excel"
        '
        'BlocksCntWrd
        '
        Me.BlocksCntWrd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksCntWrd.Image = CType(resources.GetObject("BlocksCntWrd.Image"), System.Drawing.Image)
        Me.BlocksCntWrd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksCntWrd.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksCntWrd.Name = "BlocksCntWrd"
        Me.BlocksCntWrd.Size = New System.Drawing.Size(23, 20)
        Me.BlocksCntWrd.Text = "Export to Word"
        '
        'BlkResBar
        '
        Me.BlkResBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlkResBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BlkResBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BlocksDetSel, Me.ToolStripSeparator1, Me.BlocksDetCpy, Me.BlocksDetSav, Me.BlocksDetPrt, Me.BlocksDetTbl, Me.BlocksDetExl, Me.BlocksDetWrd})
        Me.BlkResBar.Location = New System.Drawing.Point(200, 0)
        Me.BlkResBar.Name = "BlkResBar"
        Me.BlkResBar.Padding = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.BlkResBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.BlkResBar.Size = New System.Drawing.Size(502, 26)
        Me.BlkResBar.TabIndex = 7
        '
        'BlocksDetSel
        '
        Me.BlocksDetSel.AutoSize = False
        Me.BlocksDetSel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BlocksDetSel.Enabled = False
        Me.BlocksDetSel.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.BlocksDetSel.Items.AddRange(New Object() {"AppID", "Block", "DimStyle", "Group", "Layer", "Layout", "Linetype", "Properties", "TableStyle", "TextStyle", "UCS", "View", "Xref"})
        Me.BlocksDetSel.Name = "BlocksDetSel"
        Me.BlocksDetSel.Size = New System.Drawing.Size(198, 23)
        Me.BlocksDetSel.Sorted = True
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'BlocksDetCpy
        '
        Me.BlocksDetCpy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetCpy.Image = CType(resources.GetObject("BlocksDetCpy.Image"), System.Drawing.Image)
        Me.BlocksDetCpy.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetCpy.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetCpy.Name = "BlocksDetCpy"
        Me.BlocksDetCpy.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetCpy.Text = "Copy to Clipboard"
        '
        'BlocksDetSav
        '
        Me.BlocksDetSav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetSav.Image = CType(resources.GetObject("BlocksDetSav.Image"), System.Drawing.Image)
        Me.BlocksDetSav.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetSav.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetSav.Name = "BlocksDetSav"
        Me.BlocksDetSav.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetSav.Text = "Save"
        '
        'BlocksDetPrt
        '
        Me.BlocksDetPrt.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetPrt.Image = CType(resources.GetObject("BlocksDetPrt.Image"), System.Drawing.Image)
        Me.BlocksDetPrt.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetPrt.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetPrt.Name = "BlocksDetPrt"
        Me.BlocksDetPrt.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetPrt.Text = "Print"
        '
        'BlocksDetTbl
        '
        Me.BlocksDetTbl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetTbl.Image = CType(resources.GetObject("BlocksDetTbl.Image"), System.Drawing.Image)
        Me.BlocksDetTbl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetTbl.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetTbl.Name = "BlocksDetTbl"
        Me.BlocksDetTbl.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetTbl.Text = "Place as Table"
        '
        'BlocksDetExl
        '
        Me.BlocksDetExl.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetExl.Image = CType(resources.GetObject("BlocksDetExl.Image"), System.Drawing.Image)
        Me.BlocksDetExl.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetExl.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetExl.Name = "BlocksDetExl"
        Me.BlocksDetExl.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetExl.Text = "Export To Excel"
        '
        'BlocksDetWrd
        '
        Me.BlocksDetWrd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BlocksDetWrd.Image = CType(resources.GetObject("BlocksDetWrd.Image"), System.Drawing.Image)
        Me.BlocksDetWrd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BlocksDetWrd.ImageTransparentColor = System.Drawing.Color.White
        Me.BlocksDetWrd.Name = "BlocksDetWrd"
        Me.BlocksDetWrd.Size = New System.Drawing.Size(23, 20)
        Me.BlocksDetWrd.Text = "Export to Word"
        '
        'BlocksDetGrd
        '
        Me.BlocksDetGrd.AllowUserToAddRows = False
        Me.BlocksDetGrd.AllowUserToDeleteRows = False
        Me.BlocksDetGrd.AllowUserToResizeColumns = False
        Me.BlocksDetGrd.AllowUserToResizeRows = False
        Me.BlocksDetGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BlocksDetGrd.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.BlocksDetGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.BlocksDetGrd.DefaultCellStyle = DataGridViewCellStyle15
        Me.BlocksDetGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlocksDetGrd.Location = New System.Drawing.Point(203, 29)
        Me.BlocksDetGrd.Name = "BlocksDetGrd"
        Me.BlocksDetGrd.RowHeadersVisible = False
        Me.BlocksDetGrd.Size = New System.Drawing.Size(496, 290)
        Me.BlocksDetGrd.TabIndex = 8
        '
        'BlocksCntGrd
        '
        Me.BlocksCntGrd.AllowUserToAddRows = False
        Me.BlocksCntGrd.AllowUserToDeleteRows = False
        Me.BlocksCntGrd.AllowUserToResizeRows = False
        Me.BlocksCntGrd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BlocksCntGrd.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BlocksCntGrd.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.BlkCntNam, Me.BlkCntTot})
        Me.BlocksCntGrd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BlocksCntGrd.Location = New System.Drawing.Point(3, 29)
        Me.BlocksCntGrd.Name = "BlocksCntGrd"
        Me.BlocksCntGrd.RowHeadersVisible = False
        Me.BlocksCntGrd.Size = New System.Drawing.Size(194, 290)
        Me.BlocksCntGrd.TabIndex = 10
        '
        'BlkCntNam
        '
        Me.BlkCntNam.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.BlkCntNam.DefaultCellStyle = DataGridViewCellStyle6
        Me.BlkCntNam.HeaderText = "Name"
        Me.BlkCntNam.Name = "BlkCntNam"
        Me.BlkCntNam.ReadOnly = True
        '
        'BlkCntTot
        '
        Me.BlkCntTot.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.BlkCntTot.DefaultCellStyle = DataGridViewCellStyle12
        Me.BlkCntTot.HeaderText = "Count"
        Me.BlkCntTot.Name = "BlkCntTot"
        Me.BlkCntTot.ReadOnly = True
        Me.BlkCntTot.Width = 60
        '
        '_Delete
        '
        Me._Delete.Controls.Add(Me.DelFrm)
        Me._Delete.Location = New System.Drawing.Point(4, 25)
        Me._Delete.Name = "_Delete"
        Me._Delete.Size = New System.Drawing.Size(662, 322)
        Me._Delete.TabIndex = 15
        Me._Delete.Text = "Delete"
        Me._Delete.UseVisualStyleBackColor = True
        '
        'DelFrm
        '
        Me.DelFrm.BackColor = System.Drawing.SystemColors.Control
        Me.DelFrm.Controls.Add(Me.DelLyo)
        Me.DelFrm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DelFrm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DelFrm.Location = New System.Drawing.Point(0, 0)
        Me.DelFrm.Name = "DelFrm"
        Me.DelFrm.Size = New System.Drawing.Size(662, 322)
        Me.DelFrm.TabIndex = 45
        Me.DelFrm.TabStop = False
        Me.DelFrm.Text = "Objects"
        '
        'DelLyo
        '
        Me.DelLyo.ColumnCount = 3
        Me.DelLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.DelLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.DelLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.DelLyo.Controls.Add(Me.DelBar, 2, 0)
        Me.DelLyo.Controls.Add(Me.DelBlkTog, 0, 0)
        Me.DelLyo.Controls.Add(Me.DelBlkFld, 1, 0)
        Me.DelLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DelLyo.Location = New System.Drawing.Point(3, 16)
        Me.DelLyo.Name = "DelLyo"
        Me.DelLyo.RowCount = 2
        Me.DelLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DelLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.DelLyo.Size = New System.Drawing.Size(656, 303)
        Me.DelLyo.TabIndex = 32
        '
        'DelBar
        '
        Me.DelBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DelBar.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.DelBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DelBarLod, Me.DelBarSav})
        Me.DelBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.DelBar.Location = New System.Drawing.Point(632, 0)
        Me.DelBar.Name = "DelBar"
        Me.DelBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.DelLyo.SetRowSpan(Me.DelBar, 2)
        Me.DelBar.Size = New System.Drawing.Size(24, 303)
        Me.DelBar.TabIndex = 99
        '
        'DelBarLod
        '
        Me.DelBarLod.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DelBarLod.Image = CType(resources.GetObject("DelBarLod.Image"), System.Drawing.Image)
        Me.DelBarLod.ImageTransparentColor = System.Drawing.Color.White
        Me.DelBarLod.Name = "DelBarLod"
        Me.DelBarLod.Size = New System.Drawing.Size(22, 20)
        Me.DelBarLod.Text = "Load Settings"
        '
        'DelBarSav
        '
        Me.DelBarSav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DelBarSav.Image = CType(resources.GetObject("DelBarSav.Image"), System.Drawing.Image)
        Me.DelBarSav.ImageTransparentColor = System.Drawing.Color.White
        Me.DelBarSav.Name = "DelBarSav"
        Me.DelBarSav.Size = New System.Drawing.Size(22, 20)
        Me.DelBarSav.Text = "Save Settings"
        '
        'DelBlkTog
        '
        Me.DelBlkTog.AutoSize = True
        Me.DelBlkTog.BackColor = System.Drawing.SystemColors.Control
        Me.DelBlkTog.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DelBlkTog.Location = New System.Drawing.Point(3, 3)
        Me.DelBlkTog.Margin = New System.Windows.Forms.Padding(3, 3, 0, 3)
        Me.DelBlkTog.Name = "DelBlkTog"
        Me.DelBlkTog.Size = New System.Drawing.Size(64, 18)
        Me.DelBlkTog.TabIndex = 24
        Me.DelBlkTog.Text = "Blocks"
        Me.DelBlkTog.UseVisualStyleBackColor = True
        '
        'DelBlkFld
        '
        Me.DelBlkFld.AcceptsReturn = True
        Me.DelBlkFld.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DelBlkFld.Location = New System.Drawing.Point(70, 3)
        Me.DelBlkFld.Multiline = True
        Me.DelBlkFld.Name = "DelBlkFld"
        Me.DelBlkFld.Size = New System.Drawing.Size(559, 145)
        Me.DelBlkFld.TabIndex = 36
        '
        '_Extract
        '
        Me._Extract.Controls.Add(Me.ExtractLayout0)
        Me._Extract.Location = New System.Drawing.Point(4, 25)
        Me._Extract.Name = "_Extract"
        Me._Extract.Size = New System.Drawing.Size(662, 322)
        Me._Extract.TabIndex = 3
        Me._Extract.Text = "Extract"
        Me._Extract.UseVisualStyleBackColor = True
        '
        'ExtractLayout0
        '
        Me.ExtractLayout0.AutoSize = True
        Me.ExtractLayout0.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtractLayout0.ColumnCount = 2
        Me.ExtractLayout0.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ExtractLayout0.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ExtractLayout0.Controls.Add(Me.ExtRes, 0, 1)
        Me.ExtractLayout0.Controls.Add(Me.ExtPrp, 1, 0)
        Me.ExtractLayout0.Controls.Add(Me.ExtObj, 0, 0)
        Me.ExtractLayout0.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtractLayout0.Location = New System.Drawing.Point(0, 0)
        Me.ExtractLayout0.Name = "ExtractLayout0"
        Me.ExtractLayout0.RowCount = 2
        Me.ExtractLayout0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.ExtractLayout0.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ExtractLayout0.Size = New System.Drawing.Size(662, 322)
        Me.ExtractLayout0.TabIndex = 61
        '
        'ExtRes
        '
        Me.ExtRes.AutoSize = True
        Me.ExtRes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtractLayout0.SetColumnSpan(Me.ExtRes, 2)
        Me.ExtRes.Controls.Add(Me.ExtractLayout1)
        Me.ExtRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtRes.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtRes.Location = New System.Drawing.Point(3, 68)
        Me.ExtRes.Name = "ExtRes"
        Me.ExtRes.Padding = New System.Windows.Forms.Padding(6, 3, 6, 6)
        Me.ExtRes.Size = New System.Drawing.Size(656, 251)
        Me.ExtRes.TabIndex = 60
        Me.ExtRes.TabStop = False
        Me.ExtRes.Text = "Results"
        '
        'ExtractLayout1
        '
        Me.ExtractLayout1.AutoSize = True
        Me.ExtractLayout1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtractLayout1.ColumnCount = 2
        Me.ExtractLayout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ExtractLayout1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.ExtractLayout1.Controls.Add(Me.ExtractResults, 0, 0)
        Me.ExtractLayout1.Controls.Add(Me.ExtractCopy, 1, 0)
        Me.ExtractLayout1.Controls.Add(Me.ExtractSave, 1, 1)
        Me.ExtractLayout1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtractLayout1.Location = New System.Drawing.Point(6, 16)
        Me.ExtractLayout1.Name = "ExtractLayout1"
        Me.ExtractLayout1.RowCount = 3
        Me.ExtractLayout1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ExtractLayout1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.ExtractLayout1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ExtractLayout1.Size = New System.Drawing.Size(644, 229)
        Me.ExtractLayout1.TabIndex = 20
        '
        'ExtractResults
        '
        Me.ExtractResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtractResults.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtractResults.Location = New System.Drawing.Point(3, 3)
        Me.ExtractResults.Name = "ExtractResults"
        Me.ExtractLayout1.SetRowSpan(Me.ExtractResults, 3)
        Me.ExtractResults.Size = New System.Drawing.Size(528, 223)
        Me.ExtractResults.TabIndex = 19
        Me.ExtractResults.Text = ""
        '
        'ExtractCopy
        '
        Me.ExtractCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExtractCopy.AutoSize = True
        Me.ExtractCopy.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtractCopy.BackColor = System.Drawing.SystemColors.Control
        Me.ExtractCopy.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtractCopy.Location = New System.Drawing.Point(537, 3)
        Me.ExtractCopy.Name = "ExtractCopy"
        Me.ExtractCopy.Size = New System.Drawing.Size(104, 22)
        Me.ExtractCopy.TabIndex = 17
        Me.ExtractCopy.Text = "Copy to Clipboard"
        Me.ExtractCopy.UseVisualStyleBackColor = True
        '
        'ExtractSave
        '
        Me.ExtractSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExtractSave.AutoSize = True
        Me.ExtractSave.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtractSave.BackColor = System.Drawing.SystemColors.Control
        Me.ExtractSave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtractSave.Location = New System.Drawing.Point(537, 31)
        Me.ExtractSave.Name = "ExtractSave"
        Me.ExtractSave.Size = New System.Drawing.Size(104, 22)
        Me.ExtractSave.TabIndex = 18
        Me.ExtractSave.Text = "Save to File ..."
        Me.ExtractSave.UseVisualStyleBackColor = True
        '
        'ExtPrp
        '
        Me.ExtPrp.AutoSize = True
        Me.ExtPrp.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtPrp.BackColor = System.Drawing.SystemColors.Control
        Me.ExtPrp.Controls.Add(Me.TableLayoutPanel2)
        Me.ExtPrp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtPrp.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtPrp.Location = New System.Drawing.Point(334, 3)
        Me.ExtPrp.Name = "ExtPrp"
        Me.ExtPrp.Padding = New System.Windows.Forms.Padding(9, 3, 6, 6)
        Me.ExtPrp.Size = New System.Drawing.Size(325, 59)
        Me.ExtPrp.TabIndex = 59
        Me.ExtPrp.TabStop = False
        Me.ExtPrp.Text = "Extract Properties"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.Controls.Add(Me.ExtTit, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtCus, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtSub, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtLsb, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtCom, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtKey, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtAut, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ExtRev, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(9, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(310, 37)
        Me.TableLayoutPanel2.TabIndex = 48
        '
        'ExtTit
        '
        Me.ExtTit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtTit.AutoSize = True
        Me.ExtTit.BackColor = System.Drawing.SystemColors.Control
        Me.ExtTit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtTit.Location = New System.Drawing.Point(0, 0)
        Me.ExtTit.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtTit.Name = "ExtTit"
        Me.ExtTit.Size = New System.Drawing.Size(52, 18)
        Me.ExtTit.TabIndex = 41
        Me.ExtTit.Text = "Title"
        Me.ExtTit.UseVisualStyleBackColor = True
        '
        'ExtCus
        '
        Me.ExtCus.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtCus.AutoSize = True
        Me.ExtCus.BackColor = System.Drawing.SystemColors.Control
        Me.ExtCus.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtCus.Location = New System.Drawing.Point(241, 18)
        Me.ExtCus.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtCus.Name = "ExtCus"
        Me.ExtCus.Size = New System.Drawing.Size(67, 18)
        Me.ExtCus.TabIndex = 40
        Me.ExtCus.Text = "Custom"
        Me.ExtCus.UseVisualStyleBackColor = True
        '
        'ExtSub
        '
        Me.ExtSub.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtSub.AutoSize = True
        Me.ExtSub.BackColor = System.Drawing.SystemColors.Control
        Me.ExtSub.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtSub.Location = New System.Drawing.Point(0, 18)
        Me.ExtSub.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtSub.Name = "ExtSub"
        Me.ExtSub.Size = New System.Drawing.Size(68, 18)
        Me.ExtSub.TabIndex = 42
        Me.ExtSub.Text = "Subject"
        Me.ExtSub.UseVisualStyleBackColor = True
        '
        'ExtLsb
        '
        Me.ExtLsb.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtLsb.AutoSize = True
        Me.ExtLsb.BackColor = System.Drawing.SystemColors.Control
        Me.ExtLsb.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtLsb.Location = New System.Drawing.Point(146, 18)
        Me.ExtLsb.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtLsb.Name = "ExtLsb"
        Me.ExtLsb.Size = New System.Drawing.Size(95, 18)
        Me.ExtLsb.TabIndex = 46
        Me.ExtLsb.Text = "LastSavedBy"
        Me.ExtLsb.UseVisualStyleBackColor = True
        '
        'ExtCom
        '
        Me.ExtCom.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtCom.AutoSize = True
        Me.ExtCom.BackColor = System.Drawing.SystemColors.Control
        Me.ExtCom.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtCom.Location = New System.Drawing.Point(146, 0)
        Me.ExtCom.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtCom.Name = "ExtCom"
        Me.ExtCom.Size = New System.Drawing.Size(81, 18)
        Me.ExtCom.TabIndex = 45
        Me.ExtCom.Text = "Comments"
        Me.ExtCom.UseVisualStyleBackColor = True
        '
        'ExtKey
        '
        Me.ExtKey.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtKey.AutoSize = True
        Me.ExtKey.BackColor = System.Drawing.SystemColors.Control
        Me.ExtKey.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtKey.Location = New System.Drawing.Point(68, 18)
        Me.ExtKey.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtKey.Name = "ExtKey"
        Me.ExtKey.Size = New System.Drawing.Size(78, 18)
        Me.ExtKey.TabIndex = 44
        Me.ExtKey.Text = "Keywords"
        Me.ExtKey.UseVisualStyleBackColor = True
        '
        'ExtAut
        '
        Me.ExtAut.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtAut.AutoSize = True
        Me.ExtAut.BackColor = System.Drawing.SystemColors.Control
        Me.ExtAut.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtAut.Location = New System.Drawing.Point(68, 0)
        Me.ExtAut.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtAut.Name = "ExtAut"
        Me.ExtAut.Size = New System.Drawing.Size(63, 18)
        Me.ExtAut.TabIndex = 43
        Me.ExtAut.Text = "Author"
        Me.ExtAut.UseVisualStyleBackColor = True
        '
        'ExtRev
        '
        Me.ExtRev.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ExtRev.AutoSize = True
        Me.ExtRev.BackColor = System.Drawing.SystemColors.Control
        Me.ExtRev.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtRev.Location = New System.Drawing.Point(241, 0)
        Me.ExtRev.Margin = New System.Windows.Forms.Padding(0)
        Me.ExtRev.Name = "ExtRev"
        Me.ExtRev.Size = New System.Drawing.Size(73, 18)
        Me.ExtRev.TabIndex = 47
        Me.ExtRev.Text = "Revision"
        Me.ExtRev.UseVisualStyleBackColor = True
        '
        'ExtObj
        '
        Me.ExtObj.AutoSize = True
        Me.ExtObj.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ExtObj.BackColor = System.Drawing.SystemColors.Control
        Me.ExtObj.Controls.Add(Me.TableLayoutPanel1)
        Me.ExtObj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExtObj.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ExtObj.Location = New System.Drawing.Point(3, 3)
        Me.ExtObj.Name = "ExtObj"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
