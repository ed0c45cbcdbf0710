Partial Class frmSelectionPanel
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectionPanel))
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Label2)
        Me.Panel14.Location = New System.Drawing.Point(440, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(65, 71)
        Me.Panel14.TabIndex = 177
        '
        'btnOpenChart
        '
        Me.btnOpenChart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOpenChart.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnOpenChart.FlatAppearance.BorderSize = 2
        Me.btnOpenChart.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenChart.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenChart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenChart.Image = CType(resources.GetObject("btnOpenChart.Image"), System.Drawing.Image)
        Me.btnOpenChart.Location = New System.Drawing.Point(4, 3)
        Me.btnOpenChart.Name = "btnOpenChart"
        Me.btnOpenChart.Size = New System.Drawing.Size(55, 52)
        Me.btnOpenChart.TabIndex = 202
        Me.btnOpenChart.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gray
        Me.Label2.Location = New System.Drawing.Point(16, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 12)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Chart"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.ToolStrip2)
        Me.Panel12.Controls.Add(Me.btnRowVisible)
        Me.Panel12.Controls.Add(Me.Label17)
        Me.Panel12.Location = New System.Drawing.Point(270, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(170, 71)
        Me.Panel12.TabIndex = 176
        '
        'ToolStrip2
        '
        Me.ToolStrip2.AutoSize = False
        Me.ToolStrip2.BackColor = System.Drawing.Color.White
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbAdd, Me.tsddbRemoveRow})
        Me.ToolStrip2.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip2.Location = New System.Drawing.Point(56, 10)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(130, 44)
        Me.ToolStrip2.Stretch = True
        Me.ToolStrip2.TabIndex = 202
        Me.ToolStrip2.Text = "Open"
        '
        'tsddbAdd
        '
        Me.tsddbAdd.AutoSize = False
        Me.tsddbAdd.BackColor = System.Drawing.Color.Transparent
        Me.tsddbAdd.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddRowToolStripMenuItem, Me.ToolStripMenuItem3, Me.AdvancedToolStripMenuItem})
        Me.tsddbAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsddbAdd.Image = CType(resources.GetObject("tsddbAdd.Image"), System.Drawing.Image)
        Me.tsddbAdd.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tsddbAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsddbAdd.ImageTransparentColor = System.Drawing.Color.White
        Me.tsddbAdd.Name = "tsddbAdd"
        Me.tsddbAdd.Size = New System.Drawing.Size(42, 41)
        Me.tsddbAdd.Text = "Add"
        Me.tsddbAdd.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tsddbAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'AddRowToolStripMenuItem
        '
        Me.AddRowToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.AddRowToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.AddRowToolStripMenuItem.Image = CType(resources.GetObject("AddRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddRowToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AddRowToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.AddRowToolStripMenuItem.Name = "AddRowToolStripMenuItem"
        Me.AddRowToolStripMenuItem.ShowShortcutKeys = False
        Me.AddRowToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AddRowToolStripMenuItem.Text = "Add one row"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowMuchToolStripMenuItem, Me.tstxtHowMuch})
        Me.ToolStripMenuItem3.ForeColor = System.Drawing.Color.Orange
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(170, 22)
        Me.ToolStripMenuItem3.Text = "Add multiple rows"
        '
        'HowMuchToolStripMenuItem
        '
        Me.HowMuchToolStripMenuItem.AutoSize = False
        Me.HowMuchToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.HowMuchToolStripMenuItem.Name = "HowMuchToolStripMenuItem"
        Me.HowMuchToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.HowMuchToolStripMenuItem.Text = "How many?"
        Me.HowMuchToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'tstxtHowMuch
        '
        Me.tstxtHowMuch.Name = "tstxtHowMuch"
        Me.tstxtHowMuch.Size = New System.Drawing.Size(100, 23)
        '
        'AdvancedToolStripMenuItem
        '
        Me.AdvancedToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.AdvancedToolStripMenuItem.Image = CType(resources.GetObject("AdvancedToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AdvancedToolStripMenuItem.Name = "AdvancedToolStripMenuItem"
        Me.AdvancedToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AdvancedToolStripMenuItem.Text = "Advanced Add Row"
        '
        'tsddbRemoveRow
        '
        Me.tsddbRemoveRow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveRowsToolStripMenuItem, Me.RemoveAllSelectedRowsToolStripMenuItem, Me.AdvancedToolStripMenuItem1})
        Me.tsddbRemoveRow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsddbRemoveRow.Image = CType(resources.GetObject("tsddbRemoveRow.Image"), System.Drawing.Image)
        Me.tsddbRemoveRow.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tsddbRemoveRow.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsddbRemoveRow.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsddbRemoveRow.Name = "tsddbRemoveRow"
        Me.tsddbRemoveRow.Size = New System.Drawing.Size(60, 41)
        Me.tsddbRemoveRow.Text = "Remove"
        Me.tsddbRemoveRow.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tsddbRemoveRow.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'RemoveRowsToolStripMenuItem
        '
        Me.RemoveRowsToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.RemoveRowsToolStripMenuItem.Image = CType(resources.GetObject("RemoveRowsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoveRowsToolStripMenuItem.Name = "RemoveRowsToolStripMenuItem"
        Me.RemoveRowsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RemoveRowsToolStripMenuItem.Text = "Remove only selected row"
        '
        'RemoveAllSelectedRowsToolStripMenuItem
        '
        Me.RemoveAllSelectedRowsToolStripMenuItem.ForeColor = System.Drawing.Color.Orange
        Me.RemoveAllSelectedRowsToolStripMenuItem.Name = "RemoveAllSelectedRowsToolStripMenuItem"
        Me.RemoveAllSelectedRowsToolStripMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.RemoveAllSelectedRowsToolStripMenuItem.Text = "Remove all selected rows"
        '
        'AdvancedToolStripMenuItem1
        '
        Me.AdvancedToolStripMenuItem1.ForeColor = System.Drawing.Color.Orange
        Me.AdvancedToolStripMenuItem1.Image = CType(resources.GetObject("AdvancedToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AdvancedToolStripMenuItem1.Name = "AdvancedToolStripMenuItem1"
        Me.AdvancedToolStripMenuItem1.Size = New System.Drawing.Size(199, 22)
        Me.AdvancedToolStripMenuItem1.Text = "Advanced Remove Row"
        '
        'btnRowVisible
        '
        Me.btnRowVisible.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowVisible.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRowVisible.FlatAppearance.BorderSize = 2
        Me.btnRowVisible.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRowVisible.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRowVisible.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRowVisible.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRowVisible.Image = CType(resources.GetObject("btnRowVisible.Image"), System.Drawing.Image)
        Me.btnRowVisible.Location = New System.Drawing.Point(4, 4)
        Me.btnRowVisible.Name = "btnRowVisible"
        Me.btnRowVisible.Size = New System.Drawing.Size(45, 56)
        Me.btnRowVisible.TabIndex = 202
        Me.btnRowVisible.Text = "Show/Hide"
        Me.btnRowVisible.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnRowVisible.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(67, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 12)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Rows"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.tsDiscard)
        Me.Panel2.Controls.Add(Me.btnTableOfChanges)
        Me.Panel2.Controls.Add(Me.btnSave1)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.btnReload)
        Me.Panel2.ForeColor = System.Drawing.Color.Blue
        Me.Panel2.Location = New System.Drawing.Point(7, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(263, 71)
        Me.Panel2.TabIndex = 49
        '
        'tsDiscard
        '
        Me.tsDiscard.AutoSize = False
        Me.tsDiscard.BackColor = System.Drawing.Color.White
        Me.tsDiscard.Dock = System.Windows.Forms.DockStyle.None
        Me.tsDiscard.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsDiscard.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbDiscard})
        Me.tsDiscard.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsDiscard.Location = New System.Drawing.Point(198, 2)
        Me.tsDiscard.Name = "tsDiscard"
        Me.tsDiscard.Size = New System.Drawing.Size(91, 56)
        Me.tsDiscard.Stretch = True
        Me.tsDiscard.TabIndex = 235
        Me.tsDiscard.Text = "Open"
        '
        'tsddbDiscard
        '
        Me.tsddbDiscard.BackColor = System.Drawing.Color.Transparent
        Me.tsddbDiscard.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDiscardAll, Me.ToolStripMenuItem8})
        Me.tsddbDiscard.ForeColor = System.Drawing.Color.Black
        Me.tsddbDiscard.Image = CType(resources.GetObject("tsddbDiscard.Image"), System.Drawing.Image)
        Me.tsddbDiscard.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tsddbDiscard.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsddbDiscard.ImageTransparentColor = System.Drawing.Color.White
        Me.tsddbDiscard.Name = "tsddbDiscard"
        Me.tsddbDiscard.Size = New System.Drawing.Size(59, 53)
        Me.tsddbDiscard.Text = "Discard"
        Me.tsddbDiscard.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tsddbDiscard.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        '
        'tsmiDiscardAll
        '
        Me.tsmiDiscardAll.BackColor = System.Drawing.Color.White
        Me.tsmiDiscardAll.ForeColor = System.Drawing.Color.Black
        Me.tsmiDiscardAll.Image = CType(resources.GetObject("tsmiDiscardAll.Image"), System.Drawing.Image)
        Me.tsmiDiscardAll.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsmiDiscardAll.ImageTransparentColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.tsmiDiscardAll.Name = "tsmiDiscardAll"
        Me.tsmiDiscardAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.tsmiDiscardAll.Size = New System.Drawing.Size(210, 22)
        Me.tsmiDiscardAll.Text = "Revert all changes"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiRevertDeleted, Me.tsmiRevertModified, Me.RevertOnlyAddedRowsToolStripMenuItem})
        Me.ToolStripMenuItem8.ForeColor = System.Drawing.Color.Black
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem8.Text = "Revert partially changes"
        '
        'tsmiRevertDeleted
        '
        Me.tsmiRevertDeleted.Image = CType(resources.GetObject("tsmiRevertDeleted.Image"), System.Drawing.Image)
        Me.tsmiRevertDeleted.Name = "tsmiRevertDeleted"
        Me.tsmiRevertDeleted.Size = New System.Drawing.Size(220, 22)
        Me.tsmiRevertDeleted.Text = "Revert only deleted row(s)"
        '
        'tsmiRevertModified
        '
        Me.tsmiRevertModified.Image = CType(resources.GetObject("tsmiRevertModified.Image"), System.Drawing.Image)
        Me.tsmiRevertModified.Name = "tsmiRevertModified"
        Me.tsmiRevertModified.Size = New System.Drawing.Size(220, 22)
        Me.tsmiRevertModified.Text = "Revert only modified row(s)"
        '
        'RevertOnlyAddedRowsToolStripMenuItem
        '
        Me.RevertOnlyAddedRowsToolStripMenuItem.Image = CType(resources.GetObject("RevertOnlyAddedRowsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RevertOnlyAddedRowsToolStripMenuItem.Name = "RevertOnlyAddedRowsToolStripMenuItem"
        Me.RevertOnlyAddedRowsToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.RevertOnlyAddedRowsToolStripMenuItem.Text = "Revert only added row(s)"
        '
        'btnTableOfChanges
        '
        Me.btnTableOfChanges.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTableOfChanges.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnTableOfChanges.FlatAppearance.BorderSize = 2
        Me.btnTableOfChanges.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTableOfChanges.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTableOfChanges.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTableOfChanges.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTableOfChanges.ForeColor = System.Drawing.Color.Black
        Me.btnTableOfChanges.Image = CType(resources.GetObject("btnTableOfChanges.Image"), System.Drawing.Image)
        Me.btnTableOfChanges.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnTableOfChanges.Location = New System.Drawing.Point(67, 4)
        Me.btnTableOfChanges.Name = "btnTableOfChanges"
        Me.btnTableOfChanges.Size = New System.Drawing.Size(59, 53)
        Me.btnTableOfChanges.TabIndex = 203
        Me.btnTableOfChanges.Text = "Overview"
        Me.btnTableOfChanges.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnTableOfChanges.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnTableOfChanges.UseVisualStyleBackColor = True
        '
        'btnSave1
        '
        Me.btnSave1.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnSave1.FlatAppearance.BorderSize = 2
        Me.btnSave1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSave1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave1.ForeColor = System.Drawing.Color.Black
        Me.btnSave1.Image = CType(resources.GetObject("btnSave1.Image"), System.Drawing.Image)
        Me.btnSave1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnSave1.Location = New System.Drawing.Point(4, 4)
        Me.btnSave1.Name = "btnSave1"
        Me.btnSave1.Size = New System.Drawing.Size(59, 53)
        Me.btnSave1.TabIndex = 178
        Me.btnSave1.Text = "Save"
        Me.btnSave1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnSave1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(112, 58)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 12)
        Me.Label5.TabIndex = 91
        Me.Label5.Text = "Edition "
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabManagement
        '
        Me.TabManagement.Controls.Add(Me.Panel6)
        Me.TabManagement.Controls.Add(Me.Panel9)
        Me.TabManagement.Controls.Add(Me.Panel8)
        Me.TabManagement.Controls.Add(Me.Panel7)
        Me.TabManagement.Location = New System.Drawing.Point(4, 23)
        Me.TabManagement.Name = "TabManagement"
        Me.TabManagement.Size = New System.Drawing.Size(1119, 81)
        Me.TabManagement.TabIndex = 2
        Me.TabManagement.Text = "Management"
        Me.TabManagement.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.btnOpenTSQL)
        Me.Panel6.ForeColor = System.Drawing.Color.Blue
        Me.Panel6.Location = New System.Drawing.Point(525, 2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(91, 72)
        Me.Panel6.TabIndex = 163
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Gray
        Me.Label30.Location = New System.Drawing.Point(33, 58)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(31, 12)
        Me.Label30.TabIndex = 48
        Me.Label30.Text = "T-SQL"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnOpenTSQL
        '
        Me.btnOpenTSQL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOpenTSQL.BackColor = System.Drawing.Color.White
        Me.btnOpenTSQL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnOpenTSQL.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnOpenTSQL.FlatAppearance.BorderSize = 2
        Me.btnOpenTSQL.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenTSQL.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpenTSQL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOpenTSQL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpenTSQL.ForeColor = System.Drawing.Color.Black
        Me.btnOpenTSQL.Image = CType(resources.GetObject("btnOpenTSQL.Image"), System.Drawing.Image)
        Me.btnOpenTSQL.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnOpenTSQL.Location = New System.Drawing.Point(17, 4)
        Me.btnOpenTSQL.Name = "btnOpenTSQL"
        Me.btnOpenTSQL.Size = New System.Drawing.Size(58, 54)
        Me.btnOpenTSQL.TabIndex = 160
        Me.btnOpenTSQL.Text = "Open"
        Me.btnOpenTSQL.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnOpenTSQL.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label10)
        Me.Panel9.Controls.Add(Me.btnAddUser)
        Me.Panel9.Controls.Add(Me.btnDeleteUser)
        Me.Panel9.ForeColor = System.Drawing.Color.Blue
        Me.Panel9.Location = New System.Drawing.Point(388, 2)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(137, 72)
        Me.Panel9.TabIndex = 92
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(51, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 12)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Users"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.btnRefreshDatabase)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.btnAddDb)
        Me.Panel8.Controls.Add(Me.btnDeleteDb)
        Me.Panel8.ForeColor = System.Drawing.Color.Blue
        Me.Panel8.Location = New System.Drawing.Point(7, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(197, 72)
        Me.Panel8.TabIndex = 91
        '
        'btnRefreshDatabase
        '
        Me.btnRefreshDatabase.BackColor = System.Drawing.Color.White
        Me.btnRefreshDatabase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefreshDatabase.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRefreshDatabase.FlatAppearance.BorderSize = 2
        Me.btnRefreshDatabase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshDatabase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefreshDatabase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshDatabase.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnRefreshDatabase.ForeColor = System.Drawing.Color.Black
        Me.btnRefreshDatabase.Image = CType(resources.GetObject("btnRefreshDatabase.Image"), System.Drawing.Image)
        Me.btnRefreshDatabase.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRefreshDatabase.Location = New System.Drawing.Point(133, 4)
        Me.btnRefreshDatabase.Name = "btnRefreshDatabase"
        Me.btnRefreshDatabase.Size = New System.Drawing.Size(56, 54)
        Me.btnRefreshDatabase.TabIndex = 24
        Me.btnRefreshDatabase.Text = "Refresh"
        Me.btnRefreshDatabase.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRefreshDatabase.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(72, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 12)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "Tablespace"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.btnNewTable)
        Me.Panel7.Controls.Add(Me.btnDeleteTable)
        Me.Panel7.Controls.Add(Me.btnUpdateTable)
        Me.Panel7.ForeColor = System.Drawing.Color.Blue
        Me.Panel7.Location = New System.Drawing.Point(204, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(184, 72)
        Me.Panel7.TabIndex = 90
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Gray
        Me.Label13.Location = New System.Drawing.Point(82, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 12)
        Me.Label13.TabIndex = 90
        Me.Label13.Text = "Tables"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabData
        '
        Me.TabData.Controls.Add(Me.Panel34)
        Me.TabData.Controls.Add(Me.Panel29)
        Me.TabData.Controls.Add(Me.Panel11)
        Me.TabData.Controls.Add(Me.Panel19)
        Me.TabData.Controls.Add(Me.Panel3)
        Me.TabData.Controls.Add(Me.Panel15)
        Me.TabData.Location = New System.Drawing.Point(4, 23)
        Me.TabData.Name = "TabData"
        Me.TabData.Size = New System.Drawing.Size(1119, 81)
        Me.TabData.TabIndex = 3
        Me.TabData.Text = "Data "
        Me.TabData.UseVisualStyleBackColor = True
        '
        'Panel34
        '
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.tsVertical)
        Me.Panel34.Controls.Add(Me.btnRowInWindow)
        Me.Panel34.Controls.Add(Me.btnFloatingTable)
        Me.Panel34.Controls.Add(Me.Label44)
        Me.Panel34.Location = New System.Drawing.Point(430, 3)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(196, 70)
        Me.Panel34.TabIndex = 204
        '
        'tsVertical
        '
        Me.tsVertical.AutoSize = False
        Me.tsVertical.BackColor = System.Drawing.Color.White
        Me.tsVertical.Dock = System.Windows.Forms.DockStyle.None
        Me.tsVertical.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsVertical.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbVertical})
        Me.tsVertical.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsVertical.Location = New System.Drawing.Point(76, 7)
        Me.tsVertical.Name = "tsVertical"
        Me.tsVertical.Size = New System.Drawing.Size(124, 44)
        Me.tsVertical.Stretch = True
        Me.tsVertical.TabIndex = 211
        Me.tsVertical.Text = "Open"
        '
        'tsddbVertical
        '
        Me.tsddbVertical.BackColor = System.Drawing.Color.Transparent
        Me.tsddbVertical.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenInConfrontedTabToolStripMenuItem, Me.InFloatingTabToolStripMenuItem1})
        Me.tsddbVertical.Image = CType(resources.GetObject("tsddbVertical.Image"), System.Drawing.Image)
        Me.tsddbVertical.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tsddbVertical.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsddbVertical.ImageTransparentColor = System.Drawing.Color.White
        Me.tsddbVertical.Name = "tsddbVertical"
        Me.tsddbVertical.Size = New System.Drawing.Size(102, 41)
        Me.tsddbVertical.Text = "Vertical Rows"
        Me.tsddbVertical.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'OpenInConfrontedTabToolStripMenuItem
        '
        Me.OpenInConfrontedTabToolStripMenuItem.Name = "OpenInConfrontedTabToolStripMenuItem"
        Me.OpenInConfrontedTabToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.OpenInConfrontedTabToolStripMenuItem.Text = "In confronted tab"
        '
        'InFloatingTabToolStripMenuItem1
        '
        Me.InFloatingTabToolStripMenuItem1.Name = "InFloatingTabToolStripMenuItem1"
        Me.InFloatingTabToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.InFloatingTabToolStripMenuItem1.Text = "In floating tab"
        '
        'btnRowInWindow
        '
        Me.btnRowInWindow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRowInWindow.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRowInWindow.FlatAppearance.BorderSize = 2
        Me.btnRowInWindow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRowInWindow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRowInWindow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRowInWindow.Image = CType(resources.GetObject("btnRowInWindow.Image"), System.Drawing.Image)
        Me.btnRowInWindow.Location = New System.Drawing.Point(8, 34)
        Me.btnRowInWindow.Name = "btnRowInWindow"
        Me.btnRowInWindow.Size = New System.Drawing.Size(63, 31)
        Me.btnRowInWindow.TabIndex = 210
        Me.btnRowInWindow.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt1.SetToolTip(Me.btnRowInWindow, "Visualize the selected row in a separate window")
        Me.btnRowInWindow.UseVisualStyleBackColor = True
        '
        'btnFloatingTable
        '
        Me.btnFloatingTable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFloatingTable.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFloatingTable.FlatAppearance.BorderSize = 2
        Me.btnFloatingTable.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFloatingTable.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFloatingTable.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFloatingTable.Image = CType(resources.GetObject("btnFloatingTable.Image"), System.Drawing.Image)
        Me.btnFloatingTable.Location = New System.Drawing.Point(8, 2)
        Me.btnFloatingTable.Name = "btnFloatingTable"
        Me.btnFloatingTable.Size = New System.Drawing.Size(63, 31)
        Me.btnFloatingTable.TabIndex = 208
        Me.btnFloatingTable.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt1.SetToolTip(Me.btnFloatingTable, "Load the selected table in a separate window")
        Me.btnFloatingTable.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Gray
        Me.Label44.Location = New System.Drawing.Point(77, 54)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(104, 12)
        Me.Label44.TabIndex = 95
        Me.Label44.Text = "Table/Row visualization"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label29)
        Me.Panel29.Controls.Add(Me.btnFilter)
        Me.Panel29.Location = New System.Drawing.Point(353, 3)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(77, 70)
        Me.Panel29.TabIndex = 198
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Gray
        Me.Label29.Location = New System.Drawing.Point(8, 55)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(60, 12)
        Me.Label29.TabIndex = 95
        Me.Label29.Text = "Column Filter"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFilter
        '
        Me.btnFilter.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFilter.FlatAppearance.BorderSize = 2
        Me.btnFilter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFilter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFilter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFilter.Image = CType(resources.GetObject("btnFilter.Image"), System.Drawing.Image)
        Me.btnFilter.Location = New System.Drawing.Point(11, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(53, 51)
        Me.btnFilter.TabIndex = 196
        Me.btnFilter.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.btnBackup)
        Me.Panel11.Controls.Add(Me.Label16)
        Me.Panel11.Location = New System.Drawing.Point(262, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(91, 70)
        Me.Panel11.TabIndex = 196
        '
        'btnBackup
        '
        Me.btnBackup.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnBackup.FlatAppearance.BorderSize = 2
        Me.btnBackup.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBackup.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBackup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBackup.Image = CType(resources.GetObject("btnBackup.Image"), System.Drawing.Image)
        Me.btnBackup.Location = New System.Drawing.Point(16, 2)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(58, 51)
        Me.btnBackup.TabIndex = 205
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Gray
        Me.Label16.Location = New System.Drawing.Point(26, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 12)
        Me.Label16.TabIndex = 95
        Me.Label16.Text = "Backup"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel19
        '
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.btnExportExcel)
        Me.Panel19.Controls.Add(Me.Label4)
        Me.Panel19.Location = New System.Drawing.Point(11, 3)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(80, 70)
        Me.Panel19.TabIndex = 179
        '
        'btnExportExcel
        '
        Me.btnExportExcel.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnExportExcel.FlatAppearance.BorderSize = 2
        Me.btnExportExcel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExportExcel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExportExcel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExportExcel.Image = CType(resources.GetObject("btnExportExcel.Image"), System.Drawing.Image)
        Me.btnExportExcel.Location = New System.Drawing.Point(12, 1)
        Me.btnExportExcel.Name = "btnExportExcel"
        Me.btnExportExcel.Size = New System.Drawing.Size(57, 53)
        Me.btnExportExcel.TabIndex = 181
        Me.btnExportExcel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.Location = New System.Drawing.Point(26, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 12)
        Me.Label4.TabIndex = 113
        Me.Label4.Text = "Export"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.btnChartData)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Location = New System.Drawing.Point(171, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(91, 70)
        Me.Panel3.TabIndex = 178
        '
        'btnChartData
        '
        Me.btnChartData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChartData.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnChartData.FlatAppearance.BorderSize = 2
        Me.btnChartData.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnChartData.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnChartData.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChartData.Image = CType(resources.GetObject("btnChartData.Image"), System.Drawing.Image)
        Me.btnChartData.Location = New System.Drawing.Point(17, 1)
        Me.btnChartData.Name = "btnChartData"
        Me.btnChartData.Size = New System.Drawing.Size(55, 52)
        Me.btnChartData.TabIndex = 203
        Me.btnChartData.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(4, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(79, 12)
        Me.Label14.TabIndex = 93
        Me.Label14.Text = "Data visualization"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.btnImportCSV)
        Me.Panel15.Controls.Add(Me.Label11)
        Me.Panel15.Location = New System.Drawing.Point(91, 3)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(80, 70)
        Me.Panel15.TabIndex = 113
        '
        'btnImportCSV
        '
        Me.btnImportCSV.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnImportCSV.FlatAppearance.BorderSize = 2
        Me.btnImportCSV.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImportCSV.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImportCSV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImportCSV.Image = CType(resources.GetObject("btnImportCSV.Image"), System.Drawing.Image)
        Me.btnImportCSV.Location = New System.Drawing.Point(12, 1)
        Me.btnImportCSV.Name = "btnImportCSV"
        Me.btnImportCSV.Size = New System.Drawing.Size(57, 53)
        Me.btnImportCSV.TabIndex = 182
        Me.btnImportCSV.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(23, 55)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 12)
        Me.Label11.TabIndex = 113
        Me.Label11.Text = "Import"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabOperation
        '
        Me.TabOperation.Controls.Add(Me.Panel4)
        Me.TabOperation.Controls.Add(Me.pnlColumnSort)
        Me.TabOperation.Controls.Add(Me.pnlDuplicates)
        Me.TabOperation.Controls.Add(Me.pnlCalculation)
        Me.TabOperation.Location = New System.Drawing.Point(4, 23)
        Me.TabOperation.Name = "TabOperation"
        Me.TabOperation.Size = New System.Drawing.Size(1119, 81)
        Me.TabOperation.TabIndex = 4
        Me.TabOperation.Text = "Operations"
        Me.TabOperation.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.btnFindReplace)
        Me.Panel4.Location = New System.Drawing.Point(355, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(88, 71)
        Me.Panel4.TabIndex = 205
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Location = New System.Drawing.Point(13, 54)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 12)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Find / Replace"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnFindReplace
        '
        Me.btnFindReplace.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFindReplace.FlatAppearance.BorderSize = 2
        Me.btnFindReplace.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFindReplace.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFindReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFindReplace.Image = CType(resources.GetObject("btnFindReplace.Image"), System.Drawing.Image)
        Me.btnFindReplace.Location = New System.Drawing.Point(18, 4)
        Me.btnFindReplace.Name = "btnFindReplace"
        Me.btnFindReplace.Size = New System.Drawing.Size(53, 46)
        Me.btnFindReplace.TabIndex = 196
        Me.btnFindReplace.UseVisualStyleBackColor = True
        '
        'pnlColumnSort
        '
        Me.pnlColumnSort.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlColumnSort.Controls.Add(Me.btnSortForm)
        Me.pnlColumnSort.Controls.Add(Me.btnClearSort)
        Me.pnlColumnSort.Location = New System.Drawing.Point(247, 3)
        Me.pnlColumnSort.Name = "pnlColumnSort"
        Me.pnlColumnSort.Size = New System.Drawing.Size(108, 71)
        Me.pnlColumnSort.TabIndex = 204
        '
        'btnSortForm
        '
        Me.btnSortForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSortForm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSortForm.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnSortForm.FlatAppearance.BorderSize = 2
        Me.btnSortForm.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSortForm.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSortForm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSortForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSortForm.Image = CType(resources.GetObject("btnSortForm.Image"), System.Drawing.Image)
        Me.btnSortForm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSortForm.Location = New System.Drawing.Point(5, 3)
        Me.btnSortForm.Name = "btnSortForm"
        Me.btnSortForm.Size = New System.Drawing.Size(97, 29)
        Me.btnSortForm.TabIndex = 201
        Me.btnSortForm.Text = "Sort Form"
        Me.btnSortForm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnSortForm.UseVisualStyleBackColor = True
        '
        'btnClearSort
        '
        Me.btnClearSort.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearSort.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClearSort.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnClearSort.FlatAppearance.BorderSize = 2
        Me.btnClearSort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClearSort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClearSort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearSort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearSort.Image = CType(resources.GetObject("btnClearSort.Image"), System.Drawing.Image)
        Me.btnClearSort.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClearSort.Location = New System.Drawing.Point(5, 34)
        Me.btnClearSort.Name = "btnClearSort"
        Me.btnClearSort.Size = New System.Drawing.Size(97, 29)
        Me.btnClearSort.TabIndex = 202
        Me.btnClearSort.Text = "Clear All Sort"
        Me.btnClearSort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnClearSort.UseVisualStyleBackColor = True
        '
        'pnlDuplicates
        '
        Me.pnlDuplicates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDuplicates.Controls.Add(Me.btnTopDuplicate)
        Me.pnlDuplicates.Controls.Add(Me.btnRemoveDuplicates)
        Me.pnlDuplicates.Controls.Add(Me.Label9)
        Me.pnlDuplicates.Location = New System.Drawing.Point(85, 3)
        Me.pnlDuplicates.Name = "pnlDuplicates"
        Me.pnlDuplicates.Size = New System.Drawing.Size(162, 71)
        Me.pnlDuplicates.TabIndex = 178
        '
        'btnTopDuplicate
        '
        Me.btnTopDuplicate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTopDuplicate.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnTopDuplicate.FlatAppearance.BorderSize = 2
        Me.btnTopDuplicate.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTopDuplicate.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnTopDuplicate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTopDuplicate.Image = CType(resources.GetObject("btnTopDuplicate.Image"), System.Drawing.Image)
        Me.btnTopDuplicate.Location = New System.Drawing.Point(12, 4)
        Me.btnTopDuplicate.Name = "btnTopDuplicate"
        Me.btnTopDuplicate.Size = New System.Drawing.Size(59, 49)
        Me.btnTopDuplicate.TabIndex = 203
        Me.btnTopDuplicate.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt1.SetToolTip(Me.btnTopDuplicate, "Search for duplicates on first rows")
        Me.btnTopDuplicate.UseVisualStyleBackColor = True
        '
        'btnRemoveDuplicates
        '
        Me.btnRemoveDuplicates.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRemoveDuplicates.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRemoveDuplicates.FlatAppearance.BorderSize = 2
        Me.btnRemoveDuplicates.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRemoveDuplicates.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRemoveDuplicates.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemoveDuplicates.Image = CType(resources.GetObject("btnRemoveDuplicates.Image"), System.Drawing.Image)
        Me.btnRemoveDuplicates.Location = New System.Drawing.Point(81, 4)
        Me.btnRemoveDuplicates.Name = "btnRemoveDuplicates"
        Me.btnRemoveDuplicates.Size = New System.Drawing.Size(59, 49)
        Me.btnRemoveDuplicates.TabIndex = 202
        Me.btnRemoveDuplicates.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnRemoveDuplicates.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(28, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 12)
        Me.Label9.TabIndex = 95
        Me.Label9.Text = "Search for Duplicates"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlCalculation
        '
        Me.pnlCalculation.BackColor = System.Drawing.Color.White
        Me.pnlCalculation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCalculation.Controls.Add(Me.btnCalculation)
        Me.pnlCalculation.Controls.Add(Me.Label20)
        Me.pnlCalculation.Location = New System.Drawing.Point(3, 3)
        Me.pnlCalculation.Name = "pnlCalculation"
        Me.pnlCalculation.Size = New System.Drawing.Size(82, 71)
        Me.pnlCalculation.TabIndex = 177
        '
        'btnCalculation
        '
        Me.btnCalculation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalculation.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCalculation.FlatAppearance.BorderSize = 2
        Me.btnCalculation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalculation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCalculation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCalculation.Image = CType(resources.GetObject("btnCalculation.Image"), System.Drawing.Image)
        Me.btnCalculation.Location = New System.Drawing.Point(13, 5)
        Me.btnCalculation.Name = "btnCalculation"
        Me.btnCalculation.Size = New System.Drawing.Size(50, 49)
        Me.btnCalculation.TabIndex = 203
        Me.btnCalculation.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.tt1.SetToolTip(Me.btnCalculation, "Calculate sum, average, Min, Max and others ")
        Me.btnCalculation.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Gray
        Me.Label20.Location = New System.Drawing.Point(15, 57)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 12)
        Me.Label20.TabIndex = 92
        Me.Label20.Text = "Calculation"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabTableLayout
        '
        Me.TabTableLayout.Controls.Add(Me.Panel33)
        Me.TabTableLayout.Controls.Add(Me.Panel31)
    End Sub
End Class
