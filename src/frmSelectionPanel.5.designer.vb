Partial Class frmSelectionPanel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectionPanel))
        '
        'tab3
        '
        Me.tab3.Location = New System.Drawing.Point(4, 26)
        Me.tab3.Name = "tab3"
        Me.tab3.Size = New System.Drawing.Size(229, 277)
        Me.tab3.TabIndex = 2
        Me.tab3.Text = "Views"
        '
        'tree3
        '
        Me.tree3.BackColor = System.Drawing.Color.White
        Me.tree3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tree3.Location = New System.Drawing.Point(0, 0)
        Me.tree3.Name = "tree3"
        Me.tree3.Size = New System.Drawing.Size(229, 277)
        Me.tree3.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton3, Me.tsbCnnStatus, Me.tsbRefreshTree, Me.ToolStripProgressBar1})
        Me.ToolStrip1.Location = New System.Drawing.Point(4, 6)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(203, 25)
        Me.ToolStrip1.TabIndex = 222
        '
        'ToolStripSplitButton3
        '
        Me.ToolStripSplitButton3.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStripSplitButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ServerToolStripMenuItem})
        Me.ToolStripSplitButton3.Image = CType(resources.GetObject("ToolStripSplitButton3.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton3.Name = "ToolStripSplitButton3"
        Me.ToolStripSplitButton3.Size = New System.Drawing.Size(32, 22)
        Me.ToolStripSplitButton3.ToolTipText = "Change server or database"
        '
        'ServerToolStripMenuItem
        '
        Me.ServerToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ServerToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ServerToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ServerToolStripMenuItem.Image = CType(resources.GetObject("ServerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ServerToolStripMenuItem.Name = "ServerToolStripMenuItem"
        Me.ServerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ServerToolStripMenuItem.Size = New System.Drawing.Size(142, 22)
        Me.ServerToolStripMenuItem.Text = "Server"
        '
        'tsbCnnStatus
        '
        Me.tsbCnnStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbCnnStatus.Image = CType(resources.GetObject("tsbCnnStatus.Image"), System.Drawing.Image)
        Me.tsbCnnStatus.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCnnStatus.Name = "tsbCnnStatus"
        Me.tsbCnnStatus.Size = New System.Drawing.Size(23, 22)
        Me.tsbCnnStatus.ToolTipText = "Connection Status"
        '
        'tsbRefreshTree
        '
        Me.tsbRefreshTree.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbRefreshTree.Image = CType(resources.GetObject("tsbRefreshTree.Image"), System.Drawing.Image)
        Me.tsbRefreshTree.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefreshTree.Name = "tsbRefreshTree"
        Me.tsbRefreshTree.Size = New System.Drawing.Size(23, 22)
        Me.tsbRefreshTree.ToolTipText = "Refresh all content of tree-view pane"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.ForeColor = System.Drawing.Color.White
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(120, 22)
        '
        'pnlSearchTree
        '
        Me.pnlSearchTree.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlSearchTree.BackColor = System.Drawing.Color.Orange
        Me.pnlSearchTree.Controls.Add(Me.btnSearchInTree)
        Me.pnlSearchTree.Controls.Add(Me.btnEsc)
        Me.pnlSearchTree.Controls.Add(Me.txtTest)
        Me.pnlSearchTree.Controls.Add(Me.Label19)
        Me.pnlSearchTree.Location = New System.Drawing.Point(2, 35)
        Me.pnlSearchTree.Name = "pnlSearchTree"
        Me.pnlSearchTree.Size = New System.Drawing.Size(239, 28)
        Me.pnlSearchTree.TabIndex = 221
        '
        'btnSearchInTree
        '
        Me.btnSearchInTree.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnSearchInTree.BackColor = System.Drawing.Color.White
        Me.btnSearchInTree.FlatAppearance.BorderSize = 0
        Me.btnSearchInTree.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnSearchInTree.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchInTree.Image = CType(resources.GetObject("btnSearchInTree.Image"), System.Drawing.Image)
        Me.btnSearchInTree.Location = New System.Drawing.Point(208, 5)
        Me.btnSearchInTree.Name = "btnSearchInTree"
        Me.btnSearchInTree.Size = New System.Drawing.Size(22, 18)
        Me.btnSearchInTree.TabIndex = 109
        Me.btnSearchInTree.UseVisualStyleBackColor = False
        '
        'btnEsc
        '
        Me.btnEsc.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnEsc.BackColor = System.Drawing.Color.White
        Me.btnEsc.FlatAppearance.BorderSize = 0
        Me.btnEsc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnEsc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEsc.Image = CType(resources.GetObject("btnEsc.Image"), System.Drawing.Image)
        Me.btnEsc.Location = New System.Drawing.Point(208, 5)
        Me.btnEsc.Name = "btnEsc"
        Me.btnEsc.Size = New System.Drawing.Size(22, 17)
        Me.btnEsc.TabIndex = 109
        Me.btnEsc.UseVisualStyleBackColor = False
        '
        'txtTest
        '
        Me.txtTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTest.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTest.ForeColor = System.Drawing.Color.LightGray
        Me.txtTest.Location = New System.Drawing.Point(4, 4)
        Me.txtTest.Name = "txtTest"
        Me.txtTest.Size = New System.Drawing.Size(229, 20)
        Me.txtTest.TabIndex = 109
        Me.txtTest.Text = "Search in treeview explorer"
        '
        'Label19
        '
        Me.Label19.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(4, 1)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(0, 15)
        Me.Label19.TabIndex = 55
        '
        'scMainTabControl
        '
        Me.scMainTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scMainTabControl.Location = New System.Drawing.Point(0, 0)
        Me.scMainTabControl.Name = "scMainTabControl"
        '
        'scMainTabControl.Panel1
        '
        Me.scMainTabControl.Panel1.Controls.Add(Me.scMainChart)
        Me.scMainTabControl.Panel1MinSize = 200
        '
        'scMainTabControl.Panel2
        '
        Me.scMainTabControl.Panel2.Controls.Add(Me.scSideRigth)
        Me.scMainTabControl.Panel2MinSize = 200
        Me.scMainTabControl.Size = New System.Drawing.Size(862, 379)
        Me.scMainTabControl.SplitterDistance = 616
        Me.scMainTabControl.TabIndex = 181
        '
        'scMainChart
        '
        Me.scMainChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scMainChart.Location = New System.Drawing.Point(0, 0)
        Me.scMainChart.Name = "scMainChart"
        Me.scMainChart.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scMainChart.Panel1
        '
        Me.scMainChart.Panel1.Controls.Add(Me.scWelcomeTop)
        Me.scMainChart.Panel1MinSize = 50
        '
        'scMainChart.Panel2
        '
        Me.scMainChart.Panel2.Controls.Add(Me.scWelcomeBottom)
        Me.scMainChart.Panel2MinSize = 150
        Me.scMainChart.Size = New System.Drawing.Size(616, 379)
        Me.scMainChart.SplitterDistance = 100
        Me.scMainChart.TabIndex = 181
        '
        'scWelcomeTop
        '
        Me.scWelcomeTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scWelcomeTop.Location = New System.Drawing.Point(0, 0)
        Me.scWelcomeTop.Name = "scWelcomeTop"
        '
        'scWelcomeTop.Panel2
        '
        Me.scWelcomeTop.Panel2.Controls.Add(Me.dgv1)
        Me.scWelcomeTop.Size = New System.Drawing.Size(616, 100)
        Me.scWelcomeTop.SplitterDistance = 205
        Me.scWelcomeTop.TabIndex = 3
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.AllowUserToDeleteRows = False
        Me.dgv1.BackgroundColor = System.Drawing.Color.White
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv1.GridColor = System.Drawing.Color.White
        Me.dgv1.Location = New System.Drawing.Point(0, 0)
        Me.dgv1.Name = "dgv1"
        Me.dgv1.ReadOnly = True
        Me.dgv1.Size = New System.Drawing.Size(407, 100)
        Me.dgv1.TabIndex = 2
        '
        'scWelcomeBottom
        '
        Me.scWelcomeBottom.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scWelcomeBottom.Location = New System.Drawing.Point(0, 0)
        Me.scWelcomeBottom.Name = "scWelcomeBottom"
        '
        'scWelcomeBottom.Panel1
        '
        Me.scWelcomeBottom.Panel1.Controls.Add(Me.pnl1)
        '
        'scWelcomeBottom.Panel2
        '
        Me.scWelcomeBottom.Panel2.Controls.Add(Me.tcTables)
        Me.scWelcomeBottom.Size = New System.Drawing.Size(616, 275)
        Me.scWelcomeBottom.SplitterDistance = 474
        Me.scWelcomeBottom.TabIndex = 181
        '
        'pnl1
        '
        Me.pnl1.AutoScroll = True
        Me.pnl1.AutoScrollMargin = New System.Drawing.Size(30, 30)
        Me.pnl1.BackColor = System.Drawing.Color.Gainsboro
        Me.pnl1.Controls.Add(Me.PictureBox5)
        Me.pnl1.Controls.Add(Me.Label31)
        Me.pnl1.Controls.Add(Me.llFeedback)
        Me.pnl1.Controls.Add(Me.Label32)
        Me.pnl1.Controls.Add(Me.btnShowHow)
        Me.pnl1.Controls.Add(Me.Panel32)
        Me.pnl1.Controls.Add(Me.pnlback)
        Me.pnl1.Controls.Add(Me.Label36)
        Me.pnl1.Controls.Add(Me.llEmail)
        Me.pnl1.Controls.Add(Me.llKnow)
        Me.pnl1.Controls.Add(Me.lblNewFeatures)
        Me.pnl1.Controls.Add(Me.Label38)
        Me.pnl1.Controls.Add(Me.Label39)
        Me.pnl1.Controls.Add(Me.llActivate)
        Me.pnl1.Controls.Add(Me.llRead)
        Me.pnl1.Controls.Add(Me.Label40)
        Me.pnl1.Controls.Add(Me.Label41)
        Me.pnl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl1.Location = New System.Drawing.Point(0, 0)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(474, 275)
        Me.pnl1.TabIndex = 3
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(21, 79)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 90
        Me.PictureBox5.TabStop = False
        '
        'Label31
        '
        Me.Label31.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(36, 325)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(92, 17)
        Me.Label31.TabIndex = 45
        Me.Label31.Text = "Quickly start:"
        '
        'llFeedback
        '
        Me.llFeedback.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llFeedback.AutoSize = True
        Me.llFeedback.Font = New System.Drawing.Font("Meiryo UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llFeedback.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llFeedback.Location = New System.Drawing.Point(639, 312)
        Me.llFeedback.Name = "llFeedback"
        Me.llFeedback.Size = New System.Drawing.Size(57, 14)
        Me.llFeedback.TabIndex = 44
        Me.llFeedback.TabStop = True
        Me.llFeedback.Text = "Feedback"
        '
        'Label32
        '
        Me.Label32.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(417, 313)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(215, 15)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "Let us know what you think about: "
        '
        'btnShowHow
        '
        Me.btnShowHow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowHow.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnShowHow.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gainsboro
        Me.btnShowHow.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.btnShowHow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowHow.Font = New System.Drawing.Font("Meiryo", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowHow.Location = New System.Drawing.Point(134, 320)
        Me.btnShowHow.Name = "btnShowHow"
        Me.btnShowHow.Size = New System.Drawing.Size(144, 26)
        Me.btnShowHow.TabIndex = 42
        Me.btnShowHow.Text = "How it works ..."
        Me.btnShowHow.UseVisualStyleBackColor = False
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel32.Controls.Add(Me.cbShowAgain)
        Me.Panel32.Controls.Add(Me.Label33)
        Me.Panel32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel32.Location = New System.Drawing.Point(0, 376)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(457, 37)
        Me.Panel32.TabIndex = 41
        '
        'cbShowAgain
        '
        Me.cbShowAgain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbShowAgain.AutoSize = True
        Me.cbShowAgain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbShowAgain.Location = New System.Drawing.Point(296, 10)
        Me.cbShowAgain.Name = "cbShowAgain"
        Me.cbShowAgain.Size = New System.Drawing.Size(155, 17)
        Me.cbShowAgain.TabIndex = 43
        Me.cbShowAgain.Text = "Don't show again at startup"
        Me.cbShowAgain.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.Location = New System.Drawing.Point(25, 11)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(253, 16)
        Me.Label33.TabIndex = 37
        Me.Label33.Text = "Copyright © 2014 Telvilix. All rights reserved" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " "
        '
        'pnlback
        '
        Me.pnlback.BackColor = System.Drawing.Color.WhiteSmoke
        Me.pnlback.Controls.Add(Me.pbNORVEDEX)
        Me.pnlback.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlback.Location = New System.Drawing.Point(0, 0)
        Me.pnlback.Name = "pnlback"
        Me.pnlback.Size = New System.Drawing.Size(457, 59)
        Me.pnlback.TabIndex = 40
        '
        'pbNORVEDEX
        '
        Me.pbNORVEDEX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbNORVEDEX.Image = CType(resources.GetObject("pbNORVEDEX.Image"), System.Drawing.Image)
        Me.pbNORVEDEX.Location = New System.Drawing.Point(0, 0)
        Me.pbNORVEDEX.Name = "pbNORVEDEX"
        Me.pbNORVEDEX.Size = New System.Drawing.Size(457, 59)
        Me.pbNORVEDEX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbNORVEDEX.TabIndex = 93
        Me.pbNORVEDEX.TabStop = False
        '
        'Label36
        '
        Me.Label36.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(22, 116)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(0, 15)
        Me.Label36.TabIndex = 38
        '
        'llEmail
        '
        Me.llEmail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llEmail.AutoSize = True
        Me.llEmail.Font = New System.Drawing.Font("Meiryo UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llEmail.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llEmail.Location = New System.Drawing.Point(639, 330)
        Me.llEmail.Name = "llEmail"
        Me.llEmail.Size = New System.Drawing.Size(57, 14)
        Me.llEmail.TabIndex = 36
        Me.llEmail.TabStop = True
        Me.llEmail.Text = "Click me!"
        '
        'llKnow
        '
        Me.llKnow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llKnow.AutoSize = True
        Me.llKnow.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llKnow.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llKnow.Location = New System.Drawing.Point(450, 203)
        Me.llKnow.Name = "llKnow"
        Me.llKnow.Size = New System.Drawing.Size(232, 15)
        Me.llKnow.TabIndex = 34
        Me.llKnow.TabStop = True
        Me.llKnow.Text = "Know more about our activation policy"
        '
        'lblNewFeatures
        '
        Me.lblNewFeatures.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblNewFeatures.AutoSize = True
        Me.lblNewFeatures.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewFeatures.Location = New System.Drawing.Point(25, 125)
        Me.lblNewFeatures.Name = "lblNewFeatures"
        Me.lblNewFeatures.Size = New System.Drawing.Size(22, 51)
        Me.lblNewFeatures.TabIndex = 35
        Me.lblNewFeatures.Text = "# " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label38
        '
        Me.Label38.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(417, 330)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(216, 15)
        Me.Label38.TabIndex = 32
        Me.Label38.Text = "Any question, please contact us at: "
        '
        'Label39
        '
        Me.Label39.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(26, 257)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(379, 17)
        Me.Label39.TabIndex = 33
        Me.Label39.Text = "You can find more info about these and other features" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'llActivate
        '
        Me.llActivate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llActivate.AutoSize = True
        Me.llActivate.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llActivate.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llActivate.Location = New System.Drawing.Point(450, 182)
        Me.llActivate.Name = "llActivate"
        Me.llActivate.Size = New System.Drawing.Size(88, 15)
        Me.llActivate.TabIndex = 30
        Me.llActivate.TabStop = True
        Me.llActivate.Text = "Activate now!"
        '
        'llRead
        '
        Me.llRead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.llRead.AutoSize = True
        Me.llRead.Font = New System.Drawing.Font("Meiryo UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.llRead.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.llRead.Location = New System.Drawing.Point(26, 284)
        Me.llRead.Name = "llRead"
        Me.llRead.Size = New System.Drawing.Size(182, 15)
        Me.llRead.TabIndex = 31
        Me.llRead.TabStop = True
        Me.llRead.Text = "Read the help documentation "
        '
        'Label40
        '
        Me.Label40.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Meiryo", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label40.Location = New System.Drawing.Point(443, 141)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(247, 31)
        Me.Label40.TabIndex = 28
        Me.Label40.Text = "Activate the product "
        '
        'Label41
        '
        Me.Label41.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Meiryo", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label41.Location = New System.Drawing.Point(59, 79)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(668, 41)
        Me.Label41.TabIndex = 29
        Me.Label41.Text = "Discover what's new in ELRANEX SQL 7 (Update 2)"
        '
        'tcTables
        '
        Me.tcTables.Controls.Add(Me.tbHome)
        Me.tcTables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcTables.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.tcTables.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.tcTables.HotTrack = True
        Me.tcTables.Location = New System.Drawing.Point(0, 0)
        Me.tcTables.Multiline = True
        Me.tcTables.Name = "tcTables"
        Me.tcTables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tcTables.SelectedIndex = 0
        Me.tcTables.Size = New System.Drawing.Size(138, 275)
        Me.tcTables.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tcTables.TabIndex = 180
        '
        'tbHome
        '
        Me.tbHome.Location = New System.Drawing.Point(4, 22)
        Me.tbHome.Name = "tbHome"
        Me.tbHome.Padding = New System.Windows.Forms.Padding(3)
        Me.tbHome.Size = New System.Drawing.Size(130, 249)
        Me.tbHome.TabIndex = 0
        Me.tbHome.Text = "Home"
        Me.tbHome.UseVisualStyleBackColor = True
        '
        'scSideRigth
        '
        Me.scSideRigth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scSideRigth.Location = New System.Drawing.Point(0, 0)
        Me.scSideRigth.Name = "scSideRigth"
        Me.scSideRigth.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'scSideRigth.Panel1
        '
        Me.scSideRigth.Panel1.Controls.Add(Me.pbClose)
        Me.scSideRigth.Panel1.Controls.Add(Me.btnApply)
        Me.scSideRigth.Panel1.Controls.Add(Me.btnShowAll)
        Me.scSideRigth.Panel1.Controls.Add(Me.btnHideAll)
        Me.scSideRigth.Panel1.Controls.Add(Me.clb1)
        '
        'scSideRigth.Panel2
        '
        Me.scSideRigth.Panel2.Controls.Add(Me.pbClose1)
        Me.scSideRigth.Panel2.Controls.Add(Me.btnClearFilters)
        Me.scSideRigth.Panel2.Controls.Add(Me.btnApplySort)
        Me.scSideRigth.Panel2.Controls.Add(Me.rb2)
        Me.scSideRigth.Panel2.Controls.Add(Me.rb1)
        Me.scSideRigth.Panel2.Controls.Add(Me.clb2)
        Me.scSideRigth.Size = New System.Drawing.Size(242, 379)
        Me.scSideRigth.SplitterDistance = 172
        Me.scSideRigth.TabIndex = 0
        '
        'btnApply
        '
        Me.btnApply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApply.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnApply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnApply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnApply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApply.Image = CType(resources.GetObject("btnApply.Image"), System.Drawing.Image)
        Me.btnApply.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnApply.Location = New System.Drawing.Point(164, 88)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(71, 25)
        Me.btnApply.TabIndex = 9
        Me.btnApply.Text = "Apply"
        Me.btnApply.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnShowAll
        '
        Me.btnShowAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowAll.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnShowAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowAll.Location = New System.Drawing.Point(9, 88)
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(69, 25)
        Me.btnShowAll.TabIndex = 10
        Me.btnShowAll.Text = "Show All"
        Me.btnShowAll.UseVisualStyleBackColor = True
        '
        'btnHideAll
        '
        Me.btnHideAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnHideAll.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnHideAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnHideAll.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnHideAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHideAll.Location = New System.Drawing.Point(9, 118)
        Me.btnHideAll.Name = "btnHideAll"
        Me.btnHideAll.Size = New System.Drawing.Size(69, 25)
        Me.btnHideAll.TabIndex = 11
        Me.btnHideAll.Text = "Hide All"
        Me.btnHideAll.UseVisualStyleBackColor = True
        '
        'clb1
        '
        Me.clb1.AllowDrop = True
        Me.clb1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clb1.BackColor = System.Drawing.Color.White
        Me.clb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.clb1.FormattingEnabled = True
        Me.clb1.Location = New System.Drawing.Point(5, 0)
        Me.clb1.Name = "clb1"
        Me.clb1.Size = New System.Drawing.Size(236, 77)
        Me.clb1.TabIndex = 8
        '
        'btnClearFilters
        '
        Me.btnClearFilters.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearFilters.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnClearFilters.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClearFilters.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnClearFilters.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearFilters.Location = New System.Drawing.Point(93, 171)
        Me.btnClearFilters.Name = "btnClearFilters"
        Me.btnClearFilters.Size = New System.Drawing.Size(71, 25)
        Me.btnClearFilters.TabIndex = 30
        Me.btnClearFilters.Text = "Clear Filter"
        Me.btnClearFilters.UseVisualStyleBackColor = True
        '
        'btnApplySort
        '
        Me.btnApplySort.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnApplySort.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnApplySort.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnApplySort.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnApplySort.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnApplySort.Image = CType(resources.GetObject("btnApplySort.Image"), System.Drawing.Image)
        Me.btnApplySort.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnApplySort.Location = New System.Drawing.Point(166, 171)
        Me.btnApplySort.Name = "btnApplySort"
        Me.btnApplySort.Size = New System.Drawing.Size(71, 25)
        Me.btnApplySort.TabIndex = 29
        Me.btnApplySort.Text = "Apply"
        Me.btnApplySort.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnApplySort.UseVisualStyleBackColor = True
        '
        'rb2
        '
        Me.rb2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(135, 136)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(82, 17)
        Me.rb2.TabIndex = 28
        Me.rb2.TabStop = True
        Me.rb2.Text = "Descending"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(54, 136)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(75, 17)
        Me.rb1.TabIndex = 27
        Me.rb1.TabStop = True
        Me.rb1.Text = "Ascending"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'clb2
        '
        Me.clb2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.clb2.FormattingEnabled = True
        Me.clb2.Location = New System.Drawing.Point(5, 5)
        Me.clb2.Name = "clb2"
        Me.clb2.Size = New System.Drawing.Size(233, 124)
        Me.clb2.TabIndex = 26
        '
        'lblToolTips
        '
        Me.lblToolTips.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblToolTips.Image = CType(resources.GetObject("lblToolTips.Image"), System.Drawing.Image)
        Me.lblToolTips.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblToolTips.Location = New System.Drawing.Point(160, 4)
        Me.lblToolTips.Name = "lblToolTips"
        Me.lblToolTips.Size = New System.Drawing.Size(25, 20)
        Me.lblToolTips.TabIndex = 233
        Me.lblToolTips.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnlSumAvg
        '
        Me.pnlSumAvg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSumAvg.Controls.Add(Me.lblSumAvg)
        Me.pnlSumAvg.Location = New System.Drawing.Point(242, 573)
        Me.pnlSumAvg.Name = "pnlSumAvg"
        Me.pnlSumAvg.Size = New System.Drawing.Size(217, 25)
        Me.pnlSumAvg.TabIndex = 232
        '
        'lblSumAvg
        '
        Me.lblSumAvg.AutoSize = True
        Me.lblSumAvg.Font = New System.Drawing.Font("Lucida Fax", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSumAvg.Location = New System.Drawing.Point(4, 6)
        Me.lblSumAvg.Name = "lblSumAvg"
        Me.lblSumAvg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lblSumAvg.Size = New System.Drawing.Size(13, 14)
        Me.lblSumAvg.TabIndex = 201
        Me.lblSumAvg.Text = "?"
        '
        'nti1
        '
        Me.nti1.BalloonTipText = "ELRANEX SQL Database Tool"
        Me.nti1.BalloonTipTitle = "ELRANEX SQL Database Tool"
        Me.nti1.ContextMenuStrip = Me.MenuIcon
        Me.nti1.Icon = CType(resources.GetObject("nti1.Icon"), System.Drawing.Icon)
        Me.nti1.Text = "ELRANEX SQL Database Tool"
        Me.nti1.Visible = True
        '
        'MenuIcon
        '
        Me.MenuIcon.BackColor = System.Drawing.Color.White
        Me.MenuIcon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDeleteDatabse, Me.DeleteRowToolStripMenuItem, Me.GoToToolStripMenuItem, Me.ToolStripMenuItem2, Me.SettingsToolStripMenuItem, Me.RunAtStartupToolStripMenuItem})
        Me.MenuIcon.Name = "MenuRowHeader"
        Me.MenuIcon.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuIcon.ShowItemToolTips = False
        Me.MenuIcon.Size = New System.Drawing.Size(134, 136)
        '
        'tsmiDeleteDatabse
        '
        Me.tsmiDeleteDatabse.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateToolStripMenuItem1, Me.DeleteToolStripMenuItem1})
        Me.tsmiDeleteDatabse.Image = CType(resources.GetObject("tsmiDeleteDatabse.Image"), System.Drawing.Image)
        Me.tsmiDeleteDatabse.Name = "tsmiDeleteDatabse"
        Me.tsmiDeleteDatabse.Size = New System.Drawing.Size(133, 22)
        Me.tsmiDeleteDatabse.Text = "Tablespace"
        Me.tsmiDeleteDatabse.ToolTipText = "Add Row "
        '
        'CreateToolStripMenuItem1
        '
        Me.CreateToolStripMenuItem1.Image = CType(resources.GetObject("CreateToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.CreateToolStripMenuItem1.Name = "CreateToolStripMenuItem1"
        Me.CreateToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.CreateToolStripMenuItem1.Text = "Create"
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(108, 22)
        Me.DeleteToolStripMenuItem1.Text = "Delete"
        '
        'DeleteRowToolStripMenuItem
        '
        Me.DeleteRowToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.DeleteRowToolStripMenuItem.Name = "DeleteRowToolStripMenuItem"
        Me.DeleteRowToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.DeleteRowToolStripMenuItem.Text = "Table"
        Me.DeleteRowToolStripMenuItem.ToolTipText = "Remove Selected Row"
        '
        'CreateToolStripMenuItem
        '
        Me.CreateToolStripMenuItem.Image = CType(resources.GetObject("CreateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CreateToolStripMenuItem.Name = "CreateToolStripMenuItem"
        Me.CreateToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CreateToolStripMenuItem.Text = "Create"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'GoToToolStripMenuItem
        '
        Me.GoToToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateChangeDeleteToolStripMenuItem})
        Me.GoToToolStripMenuItem.Image = CType(resources.GetObject("GoToToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
        Me.GoToToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.GoToToolStripMenuItem.Text = "User"
        Me.GoToToolStripMenuItem.ToolTipText = "Browser to a particular row"
        '
        'CreateChangeDeleteToolStripMenuItem
        '
        Me.CreateChangeDeleteToolStripMenuItem.Name = "CreateChangeDeleteToolStripMenuItem"
        Me.CreateChangeDeleteToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.CreateChangeDeleteToolStripMenuItem.Text = "Create/Change/Delete"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem, Me.VisualizationToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(133, 22)
        Me.ToolStripMenuItem2.Text = "Data "
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Image = CType(resources.GetObject("ExportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ExportToolStripMenuItem.Text = "Export"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Image = CType(resources.GetObject("ImportToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ImportToolStripMenuItem.Text = "Import"
        '
        'VisualizationToolStripMenuItem
        '
        Me.VisualizationToolStripMenuItem.Image = CType(resources.GetObject("VisualizationToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VisualizationToolStripMenuItem.Name = "VisualizationToolStripMenuItem"
        Me.VisualizationToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.VisualizationToolStripMenuItem.Text = "Visualization"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Image = CType(resources.GetObject("SettingsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'RunAtStartupToolStripMenuItem
        '
        Me.RunAtStartupToolStripMenuItem.Image = CType(resources.GetObject("RunAtStartupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RunAtStartupToolStripMenuItem.Name = "RunAtStartupToolStripMenuItem"
        Me.RunAtStartupToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.RunAtStartupToolStripMenuItem.Text = "Exit "
        '
        'hp1
        '
        Me.hp1.HelpNamespace = ""
        '
        'cmsRowHeader
        '
        Me.cmsRowHeader.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem13, Me.cmsFirstRow, Me.cmsLastRow, Me.ToolStripSeparator8, Me.BrowserRowInWindowsToolStripMenuItem, Me.ToolStripMenuItem18, Me.RowHeightToolStripMenuItem})
        Me.cmsRowHeader.Name = "cmsRowHeader"
        Me.cmsRowHeader.Size = New System.Drawing.Size(254, 164)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddOneRowToolStripMenuItem, Me.ToolStripMenuItem11})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem1.Text = "Add row"
        '
        'AddOneRowToolStripMenuItem
        '
        Me.AddOneRowToolStripMenuItem.Image = CType(resources.GetObject("AddOneRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddOneRowToolStripMenuItem.Name = "AddOneRowToolStripMenuItem"
        Me.AddOneRowToolStripMenuItem.Size = New System.Drawing.Size(200, 22)
        Me.AddOneRowToolStripMenuItem.Text = "Add one row"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.tstxtHowManyFromMenu})
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(200, 22)
        Me.ToolStripMenuItem11.Text = "Add more than one row"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem12.Text = "How many?"
        '
        'tstxtHowManyFromMenu
        '
        Me.tstxtHowManyFromMenu.Name = "tstxtHowManyFromMenu"
        Me.tstxtHowManyFromMenu.Size = New System.Drawing.Size(100, 23)
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteOnlySelectedRowToolStripMenuItem, Me.DeleteAllSelectedRowsToolStripMenuItem})
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem13.Text = "Delete Row"
        '
        'DeleteOnlySelectedRowToolStripMenuItem
        '
        Me.DeleteOnlySelectedRowToolStripMenuItem.Image = CType(resources.GetObject("DeleteOnlySelectedRowToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteOnlySelectedRowToolStripMenuItem.Name = "DeleteOnlySelectedRowToolStripMenuItem"
        Me.DeleteOnlySelectedRowToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DeleteOnlySelectedRowToolStripMenuItem.Text = "Delete only selected row"
        '
        'DeleteAllSelectedRowsToolStripMenuItem
        '
        Me.DeleteAllSelectedRowsToolStripMenuItem.Name = "DeleteAllSelectedRowsToolStripMenuItem"
        Me.DeleteAllSelectedRowsToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.DeleteAllSelectedRowsToolStripMenuItem.Text = "Delete all selected rows"
        '
        'cmsFirstRow
        '
        Me.cmsFirstRow.Image = CType(resources.GetObject("cmsFirstRow.Image"), System.Drawing.Image)
        Me.cmsFirstRow.Name = "cmsFirstRow"
        Me.cmsFirstRow.Size = New System.Drawing.Size(253, 22)
        Me.cmsFirstRow.Text = "Move first row"
        '
        'cmsLastRow
        '
        Me.cmsLastRow.Image = CType(resources.GetObject("cmsLastRow.Image"), System.Drawing.Image)
        Me.cmsLastRow.Name = "cmsLastRow"
        Me.cmsLastRow.Size = New System.Drawing.Size(253, 22)
        Me.cmsLastRow.Text = "Move last row"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(250, 6)
        '
        'BrowserRowInWindowsToolStripMenuItem
        '
        Me.BrowserRowInWindowsToolStripMenuItem.Name = "BrowserRowInWindowsToolStripMenuItem"
        Me.BrowserRowInWindowsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F7), System.Windows.Forms.Keys)
        Me.BrowserRowInWindowsToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.BrowserRowInWindowsToolStripMenuItem.Text = "Editable Row in Window"
        '
        'RowHeightToolStripMenuItem
        '
        Me.RowHeightToolStripMenuItem.Image = CType(resources.GetObject("RowHeightToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RowHeightToolStripMenuItem.Name = "RowHeightToolStripMenuItem"
        Me.RowHeightToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.RowHeightToolStripMenuItem.Text = "Row Height"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem19, Me.tstxtPosition})
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem18.Text = "Go to Row ..."
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem19.Text = "Current Row"
        '
        'txthidedb
        '
        Me.txthidedb.Location = New System.Drawing.Point(575, 577)
        Me.txthidedb.Name = "txthidedb"
        Me.txthidedb.Size = New System.Drawing.Size(33, 20)
        Me.txthidedb.TabIndex = 234
        '
        'pnlTop
        '
        Me.pnlTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTop.Controls.Add(Me.pbSaving)
        Me.pnlTop.Controls.Add(Me.tsAlertMessage)
        Me.pnlTop.Location = New System.Drawing.Point(799, 2)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(207, 24)
        Me.pnlTop.TabIndex = 237
        '
        'pbSaving
        '
        Me.pbSaving.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbSaving.Location = New System.Drawing.Point(22, 4)
        Me.pbSaving.Name = "pbSaving"
        Me.pbSaving.Size = New System.Drawing.Size(100, 15)
        Me.pbSaving.TabIndex = 225
        '
        'tsAlertMessage
        '
        Me.tsAlertMessage.AutoSize = False
        Me.tsAlertMessage.BackColor = System.Drawing.Color.White
        Me.tsAlertMessage.Dock = System.Windows.Forms.DockStyle.None
        Me.tsAlertMessage.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tsAlertMessage.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsddbMessage, Me.tsbFeedback})
        Me.tsAlertMessage.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.tsAlertMessage.Location = New System.Drawing.Point(133, 1)
        Me.tsAlertMessage.Name = "tsAlertMessage"
        Me.tsAlertMessage.Size = New System.Drawing.Size(92, 22)
        Me.tsAlertMessage.Stretch = True
        Me.tsAlertMessage.TabIndex = 211
        Me.tsAlertMessage.Text = "Open"
        '
        'tsddbMessage
        '
        Me.tsddbMessage.BackColor = System.Drawing.Color.Transparent
        Me.tsddbMessage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiNewVersion, Me.tsmiTrial, Me.tsmiGetDiscount})
        Me.tsddbMessage.Image = CType(resources.GetObject("tsddbMessage.Image"), System.Drawing.Image)
        Me.tsddbMessage.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.tsddbMessage.ImageTransparentColor = System.Drawing.Color.White
        Me.tsddbMessage.Name = "tsddbMessage"
        Me.tsddbMessage.Size = New System.Drawing.Size(42, 19)
        Me.tsddbMessage.Text = "2"
        Me.tsddbMessage.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.tsddbMessage.ToolTipText = "New notificacions"
        '
        'tsmiNewVersion
        '
        Me.tsmiNewVersion.ForeColor = System.Drawing.Color.DodgerBlue
        Me.tsmiNewVersion.Image = CType(resources.GetObject("tsmiNewVersion.Image"), System.Drawing.Image)
        Me.tsmiNewVersion.Name = "tsmiNewVersion"
        Me.tsmiNewVersion.Size = New System.Drawing.Size(192, 22)
        Me.tsmiNewVersion.Text = "New version available!"
        '
        'tsmiTrial
        '
        Me.tsmiTrial.ForeColor = System.Drawing.Color.Maroon
        Me.tsmiTrial.Image = CType(resources.GetObject("tsmiTrial.Image"), System.Drawing.Image)
        Me.tsmiTrial.Name = "tsmiTrial"
        Me.tsmiTrial.Size = New System.Drawing.Size(192, 22)
        Me.tsmiTrial.Text = "Activate the product!"
        '
        'tsmiGetDiscount
        '
        Me.tsmiGetDiscount.ForeColor = System.Drawing.Color.Green
        Me.tsmiGetDiscount.Image = CType(resources.GetObject("tsmiGetDiscount.Image"), System.Drawing.Image)
        Me.tsmiGetDiscount.Name = "tsmiGetDiscount"

    End Sub

End Class
