Partial Class frmSelectionPanel
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectionPanel))
        Me.cboRowPage.Location = New System.Drawing.Point(53, 4)
        Me.cboRowPage.Name = "cboRowPage"
        Me.cboRowPage.Size = New System.Drawing.Size(44, 21)
        Me.cboRowPage.TabIndex = 176
        Me.tt1.SetToolTip(Me.cboRowPage, "Row number per page")
        '
        'lblAllCount
        '
        Me.lblAllCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAllCount.AutoSize = True
        Me.lblAllCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllCount.ForeColor = System.Drawing.Color.Black
        Me.lblAllCount.Location = New System.Drawing.Point(4, 6)
        Me.lblAllCount.Name = "lblAllCount"
        Me.lblAllCount.Size = New System.Drawing.Size(13, 13)
        Me.lblAllCount.TabIndex = 182
        Me.lblAllCount.Text = "?"
        '
        'btnAddDb
        '
        Me.btnAddDb.BackColor = System.Drawing.Color.White
        Me.btnAddDb.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAddDb.FlatAppearance.BorderSize = 2
        Me.btnAddDb.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddDb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddDb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddDb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAddDb.ForeColor = System.Drawing.Color.Black
        Me.btnAddDb.Image = CType(resources.GetObject("btnAddDb.Image"), System.Drawing.Image)
        Me.btnAddDb.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddDb.Location = New System.Drawing.Point(9, 4)
        Me.btnAddDb.Name = "btnAddDb"
        Me.btnAddDb.Size = New System.Drawing.Size(57, 54)
        Me.btnAddDb.TabIndex = 17
        Me.btnAddDb.Text = "Add"
        Me.btnAddDb.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddDb.UseVisualStyleBackColor = False
        '
        'btnDeleteDb
        '
        Me.btnDeleteDb.BackColor = System.Drawing.Color.White
        Me.btnDeleteDb.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnDeleteDb.FlatAppearance.BorderSize = 2
        Me.btnDeleteDb.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteDb.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteDb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteDb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeleteDb.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteDb.Image = CType(resources.GetObject("btnDeleteDb.Image"), System.Drawing.Image)
        Me.btnDeleteDb.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteDb.Location = New System.Drawing.Point(71, 4)
        Me.btnDeleteDb.Name = "btnDeleteDb"
        Me.btnDeleteDb.Size = New System.Drawing.Size(56, 54)
        Me.btnDeleteDb.TabIndex = 18
        Me.btnDeleteDb.Text = "Delete"
        Me.btnDeleteDb.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeleteDb.UseVisualStyleBackColor = False
        '
        'btnNewTable
        '
        Me.btnNewTable.BackColor = System.Drawing.Color.White
        Me.btnNewTable.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnNewTable.FlatAppearance.BorderSize = 2
        Me.btnNewTable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNewTable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNewTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnNewTable.ForeColor = System.Drawing.Color.Black
        Me.btnNewTable.Image = CType(resources.GetObject("btnNewTable.Image"), System.Drawing.Image)
        Me.btnNewTable.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnNewTable.Location = New System.Drawing.Point(4, 4)
        Me.btnNewTable.Name = "btnNewTable"
        Me.btnNewTable.Size = New System.Drawing.Size(54, 55)
        Me.btnNewTable.TabIndex = 57
        Me.btnNewTable.Text = "Add"
        Me.btnNewTable.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnNewTable.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnNewTable.UseVisualStyleBackColor = False
        '
        'btnDeleteTable
        '
        Me.btnDeleteTable.BackColor = System.Drawing.Color.White
        Me.btnDeleteTable.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnDeleteTable.FlatAppearance.BorderSize = 2
        Me.btnDeleteTable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteTable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeleteTable.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteTable.Image = CType(resources.GetObject("btnDeleteTable.Image"), System.Drawing.Image)
        Me.btnDeleteTable.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteTable.Location = New System.Drawing.Point(62, 4)
        Me.btnDeleteTable.Name = "btnDeleteTable"
        Me.btnDeleteTable.Size = New System.Drawing.Size(55, 54)
        Me.btnDeleteTable.TabIndex = 58
        Me.btnDeleteTable.Text = "Delete"
        Me.btnDeleteTable.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeleteTable.UseVisualStyleBackColor = False
        '
        'btnUpdateTable
        '
        Me.btnUpdateTable.BackColor = System.Drawing.Color.White
        Me.btnUpdateTable.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnUpdateTable.FlatAppearance.BorderSize = 2
        Me.btnUpdateTable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUpdateTable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnUpdateTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateTable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnUpdateTable.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateTable.Image = CType(resources.GetObject("btnUpdateTable.Image"), System.Drawing.Image)
        Me.btnUpdateTable.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUpdateTable.Location = New System.Drawing.Point(122, 4)
        Me.btnUpdateTable.Name = "btnUpdateTable"
        Me.btnUpdateTable.Size = New System.Drawing.Size(54, 54)
        Me.btnUpdateTable.TabIndex = 59
        Me.btnUpdateTable.Text = "Update"
        Me.btnUpdateTable.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnUpdateTable.UseVisualStyleBackColor = False
        '
        'txthidecustom
        '
        Me.txthidecustom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txthidecustom.Location = New System.Drawing.Point(750, 576)
        Me.txthidecustom.Name = "txthidecustom"
        Me.txthidecustom.Size = New System.Drawing.Size(45, 20)
        Me.txthidecustom.TabIndex = 155
        '
        'txttableshow
        '
        Me.txttableshow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txttableshow.ForeColor = System.Drawing.Color.DarkBlue
        Me.txttableshow.Location = New System.Drawing.Point(80, 161)
        Me.txttableshow.Name = "txttableshow"
        Me.txttableshow.ReadOnly = True
        Me.txttableshow.Size = New System.Drawing.Size(151, 20)
        Me.txttableshow.TabIndex = 163
        '
        'pnlAreaInput
        '
        Me.pnlAreaInput.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAreaInput.BackColor = System.Drawing.Color.Orange
        Me.pnlAreaInput.Controls.Add(Me.btnStop)
        Me.pnlAreaInput.Controls.Add(Me.btnForward)
        Me.pnlAreaInput.Controls.Add(Me.txtBuscar)
        Me.pnlAreaInput.Controls.Add(Me.btnSearch)
        Me.pnlAreaInput.Controls.Add(Me.pnlAreaInputSmall)
        Me.pnlAreaInput.Controls.Add(Me.ProgressBar1)
        Me.pnlAreaInput.Controls.Add(Me.btnRefreshtable)
        Me.pnlAreaInput.Location = New System.Drawing.Point(241, 137)
        Me.pnlAreaInput.Name = "pnlAreaInput"
        Me.pnlAreaInput.Size = New System.Drawing.Size(890, 40)
        Me.pnlAreaInput.TabIndex = 151
        '
        'btnStop
        '
        Me.btnStop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStop.BackColor = System.Drawing.Color.Orange
        Me.btnStop.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnStop.FlatAppearance.BorderSize = 0
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStop.Image = CType(resources.GetObject("btnStop.Image"), System.Drawing.Image)
        Me.btnStop.Location = New System.Drawing.Point(638, 6)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(28, 22)
        Me.btnStop.TabIndex = 182
        Me.tt1.SetToolTip(Me.btnStop, "Stop")
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'btnForward
        '
        Me.btnForward.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnForward.BackColor = System.Drawing.Color.Orange
        Me.btnForward.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnForward.FlatAppearance.BorderSize = 0
        Me.btnForward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForward.Image = CType(resources.GetObject("btnForward.Image"), System.Drawing.Image)
        Me.btnForward.Location = New System.Drawing.Point(611, 6)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(28, 22)
        Me.btnForward.TabIndex = 178
        Me.tt1.SetToolTip(Me.btnForward, "Forward")
        Me.btnForward.UseVisualStyleBackColor = False
        '
        'txtBuscar
        '
        Me.txtBuscar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBuscar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.txtBuscar.ForeColor = System.Drawing.Color.LightGray
        Me.txtBuscar.Location = New System.Drawing.Point(667, 11)
        Me.txtBuscar.Multiline = True
        Me.txtBuscar.Name = "txtBuscar"
        Me.txtBuscar.Size = New System.Drawing.Size(190, 20)
        Me.txtBuscar.TabIndex = 28
        Me.txtBuscar.Text = "Search for words"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.Color.White
        Me.btnSearch.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnSearch.FlatAppearance.BorderSize = 0
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Image = CType(resources.GetObject("btnSearch.Image"), System.Drawing.Image)
        Me.btnSearch.Location = New System.Drawing.Point(862, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(21, 18)
        Me.btnSearch.TabIndex = 1
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'pnlAreaInputSmall
        '
        Me.pnlAreaInputSmall.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlAreaInputSmall.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlAreaInputSmall.Controls.Add(Me.btnExpandArea)
        Me.pnlAreaInputSmall.Controls.Add(Me.btnCollapseArea)
        Me.pnlAreaInputSmall.Controls.Add(Me.StatusStrip2)
        Me.pnlAreaInputSmall.Controls.Add(Me.txtColRow)
        Me.pnlAreaInputSmall.Controls.Add(Me.btnHome)
        Me.pnlAreaInputSmall.Controls.Add(Me.txtCellContent)
        Me.pnlAreaInputSmall.Controls.Add(Me.btnBack)
        Me.pnlAreaInputSmall.Controls.Add(Me.btnRefresh)
        Me.pnlAreaInputSmall.Location = New System.Drawing.Point(3, 3)
        Me.pnlAreaInputSmall.Name = "pnlAreaInputSmall"
        Me.pnlAreaInputSmall.Size = New System.Drawing.Size(603, 35)
        Me.pnlAreaInputSmall.TabIndex = 176
        '
        'btnExpandArea
        '
        Me.btnExpandArea.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnExpandArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpandArea.Image = CType(resources.GetObject("btnExpandArea.Image"), System.Drawing.Image)
        Me.btnExpandArea.Location = New System.Drawing.Point(578, 4)
        Me.btnExpandArea.Name = "btnExpandArea"
        Me.btnExpandArea.Size = New System.Drawing.Size(22, 18)
        Me.btnExpandArea.TabIndex = 188
        Me.btnExpandArea.UseVisualStyleBackColor = True
        '
        'btnCollapseArea
        '
        Me.btnCollapseArea.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnCollapseArea.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCollapseArea.Image = CType(resources.GetObject("btnCollapseArea.Image"), System.Drawing.Image)
        Me.btnCollapseArea.Location = New System.Drawing.Point(578, 5)
        Me.btnCollapseArea.Name = "btnCollapseArea"
        Me.btnCollapseArea.Size = New System.Drawing.Size(22, 18)
        Me.btnCollapseArea.TabIndex = 188
        Me.btnCollapseArea.UseVisualStyleBackColor = True
        '
        'StatusStrip2
        '
        Me.StatusStrip2.AutoSize = False
        Me.StatusStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton2})
        Me.StatusStrip2.Location = New System.Drawing.Point(60, 7)
        Me.StatusStrip2.Name = "StatusStrip2"
        Me.StatusStrip2.Size = New System.Drawing.Size(35, 21)
        Me.StatusStrip2.SizingGrip = False
        Me.StatusStrip2.TabIndex = 112
        Me.StatusStrip2.Text = "StatusStrip2"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.BackColor = System.Drawing.Color.White
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindReplaceToolStripMenuItem1})
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(32, 19)
        '
        'FindReplaceToolStripMenuItem1
        '
        Me.FindReplaceToolStripMenuItem1.BackColor = System.Drawing.Color.White
        Me.FindReplaceToolStripMenuItem1.BackgroundImage = CType(resources.GetObject("FindReplaceToolStripMenuItem1.BackgroundImage"), System.Drawing.Image)
        Me.FindReplaceToolStripMenuItem1.Name = "FindReplaceToolStripMenuItem1"
        Me.FindReplaceToolStripMenuItem1.Size = New System.Drawing.Size(143, 22)
        Me.FindReplaceToolStripMenuItem1.Text = "Find/Replace"
        '
        'txtColRow
        '
        Me.txtColRow.BackColor = System.Drawing.Color.White
        Me.txtColRow.Enabled = False
        Me.txtColRow.Location = New System.Drawing.Point(5, 8)
        Me.txtColRow.Name = "txtColRow"
        Me.txtColRow.ReadOnly = True
        Me.txtColRow.Size = New System.Drawing.Size(54, 20)
        Me.txtColRow.TabIndex = 111
        '
        'btnHome
        '
        Me.btnHome.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnHome.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnHome.FlatAppearance.BorderSize = 0
        Me.btnHome.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.btnHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHome.Image = CType(resources.GetObject("btnHome.Image"), System.Drawing.Image)
        Me.btnHome.Location = New System.Drawing.Point(66, 4)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(29, 22)
        Me.btnHome.TabIndex = 180
        Me.tt1.SetToolTip(Me.btnHome, "Home Page")
        Me.btnHome.UseVisualStyleBackColor = False
        '
        'txtCellContent
        '
        Me.txtCellContent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCellContent.Location = New System.Drawing.Point(98, 7)
        Me.txtCellContent.Multiline = True
        Me.txtCellContent.Name = "txtCellContent"
        Me.txtCellContent.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCellContent.Size = New System.Drawing.Size(479, 20)
        Me.txtCellContent.TabIndex = 109
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBack.FlatAppearance.BorderSize = 0
        Me.btnBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Image = CType(resources.GetObject("btnBack.Image"), System.Drawing.Image)
        Me.btnBack.Location = New System.Drawing.Point(9, 5)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(26, 22)
        Me.btnBack.TabIndex = 177
        Me.tt1.SetToolTip(Me.btnBack, "Back")
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnRefresh
        '
        Me.btnRefresh.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefresh.FlatAppearance.BorderSize = 0
        Me.btnRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Orange
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.Location = New System.Drawing.Point(38, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(28, 22)
        Me.btnRefresh.TabIndex = 179
        Me.tt1.SetToolTip(Me.btnRefresh, "Reload")
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 33)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(890, 6)
        Me.ProgressBar1.TabIndex = 86
        '
        'btnRefreshtable
        '
        Me.btnRefreshtable.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshtable.BackColor = System.Drawing.Color.White
        Me.btnRefreshtable.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnRefreshtable.FlatAppearance.BorderSize = 0
        Me.btnRefreshtable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnRefreshtable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnRefreshtable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshtable.Image = CType(resources.GetObject("btnRefreshtable.Image"), System.Drawing.Image)
        Me.btnRefreshtable.Location = New System.Drawing.Point(861, 12)
        Me.btnRefreshtable.Name = "btnRefreshtable"
        Me.btnRefreshtable.Size = New System.Drawing.Size(22, 18)
        Me.btnRefreshtable.TabIndex = 33
        Me.btnRefreshtable.UseVisualStyleBackColor = False
        '
        'StatusStrip6
        '
        Me.StatusStrip6.AutoSize = False
        Me.StatusStrip6.BackColor = System.Drawing.Color.White
        Me.StatusStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.StatusStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel7, Me.ToolStripDropDownButton9, Me.ToolStripSplitButton1})
        Me.StatusStrip6.Location = New System.Drawing.Point(4, 8)
        Me.StatusStrip6.Name = "StatusStrip6"
        Me.StatusStrip6.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip6.Size = New System.Drawing.Size(113, 42)
        Me.StatusStrip6.SizingGrip = False
        Me.StatusStrip6.TabIndex = 73
        Me.StatusStrip6.Text = "StatusStrip6"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(0, 37)
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripMenuItem6})
        Me.ToolStripDropDownButton9.Image = CType(resources.GetObject("ToolStripDropDownButton9.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolStripDropDownButton9.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripDropDownButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(44, 40)
        Me.ToolStripDropDownButton9.Text = "Font"
        Me.ToolStripDropDownButton9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolStripDropDownButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = CType(resources.GetObject("ToolStripMenuItem5.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem5.Text = "Word cell font"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(151, 22)
        Me.ToolStripMenuItem6.Text = "Word row font"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.BackColor = System.Drawing.Color.White
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackcolorCellToolStripMenuItem, Me.BackcolorRowToolStripMenuItem, Me.ToolStripSeparator37, Me.BackcolorRowToolStripMenuItem2, Me.WordColorRowToolStripMenuItem, Me.ToolStripSeparator36, Me.BackcolorGridToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(52, 40)
        Me.ToolStripSplitButton1.Text = "Color"
        Me.ToolStripSplitButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BackcolorCellToolStripMenuItem
        '
        Me.BackcolorCellToolStripMenuItem.Image = CType(resources.GetObject("BackcolorCellToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackcolorCellToolStripMenuItem.Name = "BackcolorCellToolStripMenuItem"
        Me.BackcolorCellToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BackcolorCellToolStripMenuItem.Text = "Backcolor cell"
        '
        'BackcolorRowToolStripMenuItem
        '
        Me.BackcolorRowToolStripMenuItem.Image = CType(resources.GetObject("BackcolorRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackcolorRowToolStripMenuItem.Name = "BackcolorRowToolStripMenuItem"
        Me.BackcolorRowToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BackcolorRowToolStripMenuItem.Text = "Word color cell"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(153, 6)
        '
        'BackcolorRowToolStripMenuItem2
        '
        Me.BackcolorRowToolStripMenuItem2.Image = CType(resources.GetObject("BackcolorRowToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.BackcolorRowToolStripMenuItem2.Name = "BackcolorRowToolStripMenuItem2"
        Me.BackcolorRowToolStripMenuItem2.Size = New System.Drawing.Size(156, 22)
        Me.BackcolorRowToolStripMenuItem2.Text = "Backcolor row"
        '
        'WordColorRowToolStripMenuItem
        '
        Me.WordColorRowToolStripMenuItem.Image = CType(resources.GetObject("WordColorRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WordColorRowToolStripMenuItem.Name = "WordColorRowToolStripMenuItem"
        Me.WordColorRowToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.WordColorRowToolStripMenuItem.Text = "Word color row"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(153, 6)
        '
        'BackcolorGridToolStripMenuItem
        '
        Me.BackcolorGridToolStripMenuItem.Image = CType(resources.GetObject("BackcolorGridToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BackcolorGridToolStripMenuItem.Name = "BackcolorGridToolStripMenuItem"
        Me.BackcolorGridToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.BackcolorGridToolStripMenuItem.Text = "Backcolor grid"
        '
        'txthidetable1
        '
        Me.txthidetable1.Location = New System.Drawing.Point(655, 571)
        Me.txthidetable1.Name = "txthidetable1"
        Me.txthidetable1.Size = New System.Drawing.Size(38, 20)
        Me.txthidetable1.TabIndex = 149
        '
        'txthidesearch
        '
        Me.txthidesearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txthidesearch.Location = New System.Drawing.Point(463, 575)
        Me.txthidesearch.Name = "txthidesearch"
        Me.txthidesearch.Size = New System.Drawing.Size(33, 20)
        Me.txthidesearch.TabIndex = 148
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = True
        Me.lblDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblDatabase.ForeColor = System.Drawing.Color.Black
        Me.lblDatabase.Location = New System.Drawing.Point(6, 166)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(73, 13)
        Me.lblDatabase.TabIndex = 145
        Me.lblDatabase.Text = "Current table :"
        '
        'btnAddUser
        '
        Me.btnAddUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddUser.BackColor = System.Drawing.Color.White
        Me.btnAddUser.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAddUser.FlatAppearance.BorderSize = 2
        Me.btnAddUser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddUser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAddUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAddUser.ForeColor = System.Drawing.Color.Black
        Me.btnAddUser.Image = CType(resources.GetObject("btnAddUser.Image"), System.Drawing.Image)
        Me.btnAddUser.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAddUser.Location = New System.Drawing.Point(10, 4)
        Me.btnAddUser.Name = "btnAddUser"
        Me.btnAddUser.Size = New System.Drawing.Size(54, 55)
        Me.btnAddUser.TabIndex = 46
        Me.btnAddUser.Text = "Add"
        Me.btnAddUser.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAddUser.UseVisualStyleBackColor = False
        '
        'btnDeleteUser
        '
        Me.btnDeleteUser.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteUser.BackColor = System.Drawing.Color.White
        Me.btnDeleteUser.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnDeleteUser.FlatAppearance.BorderSize = 2
        Me.btnDeleteUser.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteUser.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnDeleteUser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnDeleteUser.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteUser.Image = CType(resources.GetObject("btnDeleteUser.Image"), System.Drawing.Image)
        Me.btnDeleteUser.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDeleteUser.Location = New System.Drawing.Point(70, 4)
        Me.btnDeleteUser.Name = "btnDeleteUser"
        Me.btnDeleteUser.Size = New System.Drawing.Size(55, 55)
        Me.btnDeleteUser.TabIndex = 22
        Me.btnDeleteUser.Text = "Delete"
        Me.btnDeleteUser.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnDeleteUser.UseVisualStyleBackColor = False
        '
        'btnReload
        '
        Me.btnReload.BackColor = System.Drawing.Color.White
        Me.btnReload.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReload.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnReload.FlatAppearance.BorderSize = 2
        Me.btnReload.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReload.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReload.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReload.ForeColor = System.Drawing.Color.Black
        Me.btnReload.Image = CType(resources.GetObject("btnReload.Image"), System.Drawing.Image)
        Me.btnReload.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnReload.Location = New System.Drawing.Point(130, 4)
        Me.btnReload.Name = "btnReload"
        Me.btnReload.Size = New System.Drawing.Size(60, 53)
        Me.btnReload.TabIndex = 46
        Me.btnReload.Text = "Reload"
        Me.btnReload.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnReload.UseVisualStyleBackColor = False
        '
        'lblCurrentDB
        '
        Me.lblCurrentDB.AutoSize = True
        Me.lblCurrentDB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.lblCurrentDB.ForeColor = System.Drawing.Color.Black
        Me.lblCurrentDB.Location = New System.Drawing.Point(-1, 141)
        Me.lblCurrentDB.Name = "lblCurrentDB"
        Me.lblCurrentDB.Size = New System.Drawing.Size(105, 13)
        Me.lblCurrentDB.TabIndex = 173
        Me.lblCurrentDB.Text = "Current tablespace : "
        '
        'txthidetable
        '
        Me.txthidetable.Location = New System.Drawing.Point(616, 573)
        Me.txthidetable.Name = "txthidetable"
        Me.txthidetable.Size = New System.Drawing.Size(33, 20)
        Me.txthidetable.TabIndex = 176
        '
        'tbcMenu
        '
        Me.tbcMenu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbcMenu.Controls.Add(Me.TabFile)
        Me.tbcMenu.Controls.Add(Me.TabEdition)
        Me.tbcMenu.Controls.Add(Me.TabManagement)
        Me.tbcMenu.Controls.Add(Me.TabData)
        Me.tbcMenu.Controls.Add(Me.TabOperation)
        Me.tbcMenu.Controls.Add(Me.TabTableLayout)
        Me.tbcMenu.Controls.Add(Me.TabHelp)
        Me.tbcMenu.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tbcMenu.ImageList = Me.ImgList
        Me.tbcMenu.Location = New System.Drawing.Point(5, 26)
        Me.tbcMenu.Name = "tbcMenu"
        Me.tbcMenu.SelectedIndex = 0
        Me.tbcMenu.Size = New System.Drawing.Size(1127, 108)
        Me.tbcMenu.TabIndex = 176
        '
        'TabFile
        '
        Me.TabFile.Controls.Add(Me.Panel18)
        Me.TabFile.Controls.Add(Me.Panel17)
        Me.TabFile.Controls.Add(Me.Panel16)
        Me.TabFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabFile.Location = New System.Drawing.Point(4, 23)
        Me.TabFile.Name = "TabFile"
        Me.TabFile.Size = New System.Drawing.Size(1119, 81)
        Me.TabFile.TabIndex = 7
        Me.TabFile.Text = "File"
        Me.TabFile.UseVisualStyleBackColor = True
        '
        'Panel18
        '
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.ToolStrip6)
        Me.Panel18.Location = New System.Drawing.Point(187, 4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(90, 69)
        Me.Panel18.TabIndex = 2
        '
        'ToolStrip6
        '
        Me.ToolStrip6.BackColor = System.Drawing.Color.White
        Me.ToolStrip6.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip6.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton7})
        Me.ToolStrip6.Location = New System.Drawing.Point(12, 5)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(67, 54)
        Me.ToolStrip6.TabIndex = 0
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripSplitButton7
        '
        Me.ToolStripSplitButton7.BackColor = System.Drawing.Color.White
        Me.ToolStripSplitButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10})
        Me.ToolStripSplitButton7.Image = CType(resources.GetObject("ToolStripSplitButton7.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton7.Name = "ToolStripSplitButton7"
        Me.ToolStripSplitButton7.Size = New System.Drawing.Size(64, 51)
        Me.ToolStripSplitButton7.Text = "Change"
        Me.ToolStripSplitButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(186, 22)
        Me.ToolStripMenuItem10.Text = "Change Server"
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.ToolStrip5)
        Me.Panel17.Location = New System.Drawing.Point(97, 4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(90, 69)
        Me.Panel17.TabIndex = 1
        '
        'ToolStrip5
        '
        Me.ToolStrip5.BackColor = System.Drawing.Color.White
        Me.ToolStrip5.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip5.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton6})
        Me.ToolStrip5.Location = New System.Drawing.Point(20, 4)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(55, 54)
        Me.ToolStrip5.TabIndex = 0
        Me.ToolStrip5.Text = "ToolStrip5"
        '
        'ToolStripSplitButton6
        '
        Me.ToolStripSplitButton6.BackColor = System.Drawing.Color.White
        Me.ToolStripSplitButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.PowershellToolStripMenuItem, Me.TSQLToolStripMenuItem})
        Me.ToolStripSplitButton6.Image = CType(resources.GetObject("ToolStripSplitButton6.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton6.Name = "ToolStripSplitButton6"
        Me.ToolStripSplitButton6.Size = New System.Drawing.Size(52, 51)
        Me.ToolStripSplitButton6.Text = "Open"
        Me.ToolStripSplitButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(177, 22)
        Me.ToolStripMenuItem4.Text = "Open Chart"
        '
        'PowershellToolStripMenuItem
        '
        Me.PowershellToolStripMenuItem.Name = "PowershellToolStripMenuItem"
        Me.PowershellToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PowershellToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.PowershellToolStripMenuItem.Text = "Powershell"
        '
        'TSQLToolStripMenuItem
        '
        Me.TSQLToolStripMenuItem.Image = CType(resources.GetObject("TSQLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TSQLToolStripMenuItem.Name = "TSQLToolStripMenuItem"
        Me.TSQLToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.TSQLToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TSQLToolStripMenuItem.Text = "T-SQL"
        '
        'Panel16
        '
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.ToolStrip4)
        Me.Panel16.Location = New System.Drawing.Point(7, 4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(90, 69)
        Me.Panel16.TabIndex = 0
        '
        'ToolStrip4
        '
        Me.ToolStrip4.BackColor = System.Drawing.Color.White
        Me.ToolStrip4.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip4.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton4})
        Me.ToolStrip4.Location = New System.Drawing.Point(10, 9)
        Me.ToolStrip4.Name = "ToolStrip4"
        Me.ToolStrip4.Size = New System.Drawing.Size(67, 48)
        Me.ToolStrip4.TabIndex = 0
        Me.ToolStrip4.Text = "ToolStrip4"
        '
        'ToolStripSplitButton4
        '
        Me.ToolStripSplitButton4.BackColor = System.Drawing.Color.White
        Me.ToolStripSplitButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveCurrentTableToolStripMenuItem, Me.ToolStripSeparator1, Me.ExcelFormatToolStripMenuItem1})
        Me.ToolStripSplitButton4.Image = CType(resources.GetObject("ToolStripSplitButton4.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripSplitButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton4.Name = "ToolStripSplitButton4"
        Me.ToolStripSplitButton4.Size = New System.Drawing.Size(64, 45)
        Me.ToolStripSplitButton4.Text = "Save as "
        Me.ToolStripSplitButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'SaveCurrentTableToolStripMenuItem
        '
        Me.SaveCurrentTableToolStripMenuItem.Name = "SaveCurrentTableToolStripMenuItem"
        Me.SaveCurrentTableToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveCurrentTableToolStripMenuItem.Size = New System.Drawing.Size(213, 22)
        Me.SaveCurrentTableToolStripMenuItem.Text = "Save Current Table"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(210, 6)
        '
        'ExcelFormatToolStripMenuItem1
        '
        Me.ExcelFormatToolStripMenuItem1.Image = CType(resources.GetObject("ExcelFormatToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ExcelFormatToolStripMenuItem1.Name = "ExcelFormatToolStripMenuItem1"
        Me.ExcelFormatToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
            Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.ExcelFormatToolStripMenuItem1.Size = New System.Drawing.Size(213, 22)
        Me.ExcelFormatToolStripMenuItem1.Text = "Export to"
        '
        'TabEdition
        '
        Me.TabEdition.BackColor = System.Drawing.Color.White
        Me.TabEdition.Controls.Add(Me.Panel1)
        Me.TabEdition.Controls.Add(Me.Panel30)
        Me.TabEdition.Controls.Add(Me.Panel14)
        Me.TabEdition.Controls.Add(Me.Panel12)
        Me.TabEdition.Controls.Add(Me.Panel2)
        Me.TabEdition.Location = New System.Drawing.Point(4, 23)
        Me.TabEdition.Name = "TabEdition"
        Me.TabEdition.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEdition.Size = New System.Drawing.Size(1119, 81)
        Me.TabEdition.TabIndex = 1
        Me.TabEdition.Text = "Main"
        Me.TabEdition.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.btnOpenAdSearch)
        Me.Panel1.Location = New System.Drawing.Point(748, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(83, 71)
        Me.Panel1.TabIndex = 201
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(3, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 12)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Advanced search"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpenAdSearch
        '
        Me.btnOpenAdSearch.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnOpenAdSearch.FlatAppearance.BorderSize = 2
        Me.btnOpenAdSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenAdSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenAdSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenAdSearch.Image = CType(resources.GetObject("btnOpenAdSearch.Image"), System.Drawing.Image)
        Me.btnOpenAdSearch.Location = New System.Drawing.Point(15, 5)
        Me.btnOpenAdSearch.Name = "btnOpenAdSearch"
        Me.btnOpenAdSearch.Size = New System.Drawing.Size(51, 47)
        Me.btnOpenAdSearch.TabIndex = 196
        Me.btnOpenAdSearch.UseVisualStyleBackColor = True
        '
        'Panel30
        '
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.btnColHeaderVisible)
        Me.Panel30.Controls.Add(Me.btnFormatNull)
        Me.Panel30.Controls.Add(Me.btnAutoSizeColumns)
        Me.Panel30.Controls.Add(Me.btnNameColumn)
        Me.Panel30.Controls.Add(Me.btnNumericColumn)
        Me.Panel30.Controls.Add(Me.Label1)
        Me.Panel30.Controls.Add(Me.btnFilterMain)
        Me.Panel30.Location = New System.Drawing.Point(505, 3)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(243, 71)
        Me.Panel30.TabIndex = 200
        '
        'btnColHeaderVisible
        '
        Me.btnColHeaderVisible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnColHeaderVisible.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnColHeaderVisible.FlatAppearance.BorderSize = 2
        Me.btnColHeaderVisible.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnColHeaderVisible.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnColHeaderVisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnColHeaderVisible.Font = New System.Drawing.Font("Meiryo UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnColHeaderVisible.Image = CType(resources.GetObject("btnColHeaderVisible.Image"), System.Drawing.Image)
        Me.btnColHeaderVisible.Location = New System.Drawing.Point(188, 3)
        Me.btnColHeaderVisible.Name = "btnColHeaderVisible"
        Me.btnColHeaderVisible.Size = New System.Drawing.Size(45, 57)
        Me.btnColHeaderVisible.TabIndex = 206
        Me.btnColHeaderVisible.Text = "Show/Hide"
        Me.btnColHeaderVisible.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnColHeaderVisible.UseVisualStyleBackColor = True
        '
        'btnFormatNull
        '
        Me.btnFormatNull.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFormatNull.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFormatNull.FlatAppearance.BorderSize = 2
        Me.btnFormatNull.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFormatNull.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFormatNull.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFormatNull.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFormatNull.Image = CType(resources.GetObject("btnFormatNull.Image"), System.Drawing.Image)
        Me.btnFormatNull.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnFormatNull.Location = New System.Drawing.Point(109, 34)
        Me.btnFormatNull.Name = "btnFormatNull"
        Me.btnFormatNull.Size = New System.Drawing.Size(73, 26)
        Me.btnFormatNull.TabIndex = 204
        Me.btnFormatNull.Text = "Empty"
        Me.btnFormatNull.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnFormatNull.UseVisualStyleBackColor = True
        '
        'btnAutoSizeColumns
        '
        Me.btnAutoSizeColumns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAutoSizeColumns.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAutoSizeColumns.FlatAppearance.BorderSize = 2
        Me.btnAutoSizeColumns.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoSizeColumns.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoSizeColumns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoSizeColumns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoSizeColumns.Image = CType(resources.GetObject("btnAutoSizeColumns.Image"), System.Drawing.Image)
        Me.btnAutoSizeColumns.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAutoSizeColumns.Location = New System.Drawing.Point(108, 3)
        Me.btnAutoSizeColumns.Name = "btnAutoSizeColumns"
        Me.btnAutoSizeColumns.Size = New System.Drawing.Size(74, 29)
        Me.btnAutoSizeColumns.TabIndex = 203
        Me.btnAutoSizeColumns.Text = "Resize"
        Me.btnAutoSizeColumns.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAutoSizeColumns.UseVisualStyleBackColor = True
        '
        'btnNameColumn
        '
        Me.btnNameColumn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNameColumn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnNameColumn.FlatAppearance.BorderSize = 2
        Me.btnNameColumn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNameColumn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNameColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNameColumn.Image = CType(resources.GetObject("btnNameColumn.Image"), System.Drawing.Image)
        Me.btnNameColumn.Location = New System.Drawing.Point(57, 33)
        Me.btnNameColumn.Name = "btnNameColumn"
        Me.btnNameColumn.Size = New System.Drawing.Size(46, 27)
        Me.btnNameColumn.TabIndex = 207
        Me.btnNameColumn.UseVisualStyleBackColor = True
        '
        'btnNumericColumn
        '
        Me.btnNumericColumn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNumericColumn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnNumericColumn.FlatAppearance.BorderSize = 2
        Me.btnNumericColumn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNumericColumn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNumericColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNumericColumn.Image = CType(resources.GetObject("btnNumericColumn.Image"), System.Drawing.Image)
        Me.btnNumericColumn.Location = New System.Drawing.Point(57, 3)
        Me.btnNumericColumn.Name = "btnNumericColumn"
        Me.btnNumericColumn.Size = New System.Drawing.Size(46, 29)
        Me.btnNumericColumn.TabIndex = 205
        Me.btnNumericColumn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gray
        Me.Label1.Location = New System.Drawing.Point(101, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 12)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Columns"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFilterMain
        '
        Me.btnFilterMain.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFilterMain.FlatAppearance.BorderSize = 2
        Me.btnFilterMain.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFilterMain.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFilterMain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilterMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilterMain.Image = CType(resources.GetObject("btnFilterMain.Image"), System.Drawing.Image)
        Me.btnFilterMain.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFilterMain.Location = New System.Drawing.Point(3, 4)
        Me.btnFilterMain.Name = "btnFilterMain"
        Me.btnFilterMain.Size = New System.Drawing.Size(49, 56)
        Me.btnFilterMain.TabIndex = 196
        Me.btnFilterMain.Text = "Clear"
        Me.btnFilterMain.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFilterMain.UseVisualStyleBackColor = True
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.btnOpenChart)
    End Sub

End Class
