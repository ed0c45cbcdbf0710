Partial Class frmSelectionPanel
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelectionPanel))
        '
        'TabTableLayout
        '
        Me.TabTableLayout.Controls.Add(Me.Panel5)
        Me.TabTableLayout.Controls.Add(Me.Panel10)
        Me.TabTableLayout.Controls.Add(Me.Panel13)
        Me.TabTableLayout.Controls.Add(Me.Panel22)
        Me.TabTableLayout.Controls.Add(Me.Panel21)
        Me.TabTableLayout.Location = New System.Drawing.Point(4, 23)
        Me.TabTableLayout.Name = "TabTableLayout"
        Me.TabTableLayout.Size = New System.Drawing.Size(1119, 81)
        Me.TabTableLayout.TabIndex = 5
        Me.TabTableLayout.Text = "Table Layout"
        Me.TabTableLayout.UseVisualStyleBackColor = True
        '
        'Panel33
        '
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.Label15)
        Me.Panel33.Controls.Add(Me.btnProxySet)
        Me.Panel33.Location = New System.Drawing.Point(652, 2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(87, 71)
        Me.Panel33.TabIndex = 195
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Gray
        Me.Label15.Location = New System.Drawing.Point(9, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 12)
        Me.Label15.TabIndex = 193
        Me.Label15.Text = "Proxy  settings"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnProxySet
        '
        Me.btnProxySet.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnProxySet.FlatAppearance.BorderSize = 2
        Me.btnProxySet.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProxySet.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnProxySet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProxySet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProxySet.Image = CType(resources.GetObject("btnProxySet.Image"), System.Drawing.Image)
        Me.btnProxySet.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnProxySet.Location = New System.Drawing.Point(14, 7)
        Me.btnProxySet.Name = "btnProxySet"
        Me.btnProxySet.Size = New System.Drawing.Size(55, 42)
        Me.btnProxySet.TabIndex = 192
        Me.btnProxySet.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnProxySet.UseVisualStyleBackColor = True
        '
        'Panel31
        '
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.Label6)
        Me.Panel31.Controls.Add(Me.btnAutoSaving)
        Me.Panel31.Location = New System.Drawing.Point(567, 2)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(85, 71)
        Me.Panel31.TabIndex = 194
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(16, 55)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 12)
        Me.Label6.TabIndex = 193
        Me.Label6.Text = "Auto-Save"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAutoSaving
        '
        Me.btnAutoSaving.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAutoSaving.FlatAppearance.BorderSize = 2
        Me.btnAutoSaving.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoSaving.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAutoSaving.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAutoSaving.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAutoSaving.Image = CType(resources.GetObject("btnAutoSaving.Image"), System.Drawing.Image)
        Me.btnAutoSaving.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAutoSaving.Location = New System.Drawing.Point(13, 7)
        Me.btnAutoSaving.Name = "btnAutoSaving"
        Me.btnAutoSaving.Size = New System.Drawing.Size(57, 42)
        Me.btnAutoSaving.TabIndex = 192
        Me.btnAutoSaving.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAutoSaving.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.btnShowColumn)
        Me.Panel5.Controls.Add(Me.Label28)
        Me.Panel5.Location = New System.Drawing.Point(465, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(102, 70)
        Me.Panel5.TabIndex = 192
        '
        'btnShowColumn
        '
        Me.btnShowColumn.BackColor = System.Drawing.Color.White
        Me.btnShowColumn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowColumn.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnShowColumn.FlatAppearance.BorderSize = 2
        Me.btnShowColumn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowColumn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowColumn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowColumn.Image = CType(resources.GetObject("btnShowColumn.Image"), System.Drawing.Image)
        Me.btnShowColumn.Location = New System.Drawing.Point(24, 6)
        Me.btnShowColumn.Name = "btnShowColumn"
        Me.btnShowColumn.Size = New System.Drawing.Size(56, 42)
        Me.btnShowColumn.TabIndex = 96
        Me.btnShowColumn.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Gray
        Me.Label28.Location = New System.Drawing.Point(9, 54)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(85, 12)
        Me.Label28.TabIndex = 95
        Me.Label28.Text = "Show/Hide Column"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label12)
        Me.Panel10.Controls.Add(Me.tbZoom)
        Me.Panel10.Controls.Add(Me.lblPercentZoom)
        Me.Panel10.Location = New System.Drawing.Point(307, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(158, 69)
        Me.Panel10.TabIndex = 191
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Gray
        Me.Label12.Location = New System.Drawing.Point(58, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 95
        Me.Label12.Text = "Zoom"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbZoom
        '
        Me.tbZoom.BackColor = System.Drawing.Color.White
        Me.tbZoom.Location = New System.Drawing.Point(9, 5)
        Me.tbZoom.Name = "tbZoom"
        Me.tbZoom.Size = New System.Drawing.Size(112, 45)
        Me.tbZoom.TabIndex = 188
        Me.tbZoom.TickFrequency = 10
        Me.tbZoom.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tt1.SetToolTip(Me.tbZoom, "Zoom the current value of cells on the the current table" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'lblPercentZoom
        '
        Me.lblPercentZoom.AutoSize = True
        Me.lblPercentZoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPercentZoom.Location = New System.Drawing.Point(119, 19)
        Me.lblPercentZoom.Name = "lblPercentZoom"
        Me.lblPercentZoom.Size = New System.Drawing.Size(18, 13)
        Me.lblPercentZoom.TabIndex = 189
        Me.lblPercentZoom.Text = " %"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label26)
        Me.Panel13.Controls.Add(Me.btnCustomSearch)
        Me.Panel13.Location = New System.Drawing.Point(221, 4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(86, 69)
        Me.Panel13.TabIndex = 97
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gray
        Me.Label26.Location = New System.Drawing.Point(5, 54)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(68, 12)
        Me.Label26.TabIndex = 95
        Me.Label26.Text = "Custom search"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCustomSearch
        '
        Me.btnCustomSearch.BackColor = System.Drawing.Color.White
        Me.btnCustomSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCustomSearch.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCustomSearch.FlatAppearance.BorderSize = 2
        Me.btnCustomSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCustomSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCustomSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCustomSearch.Image = CType(resources.GetObject("btnCustomSearch.Image"), System.Drawing.Image)
        Me.btnCustomSearch.Location = New System.Drawing.Point(12, 6)
        Me.btnCustomSearch.Name = "btnCustomSearch"
        Me.btnCustomSearch.Size = New System.Drawing.Size(57, 44)
        Me.btnCustomSearch.TabIndex = 76
        Me.btnCustomSearch.UseVisualStyleBackColor = False
        '
        'Panel22
        '
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.btnCustomParameter)
        Me.Panel22.Controls.Add(Me.Label25)
        Me.Panel22.Location = New System.Drawing.Point(121, 4)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(100, 69)
        Me.Panel22.TabIndex = 75
        '
        'btnCustomParameter
        '
        Me.btnCustomParameter.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnCustomParameter.FlatAppearance.BorderSize = 2
        Me.btnCustomParameter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCustomParameter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCustomParameter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCustomParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustomParameter.Image = CType(resources.GetObject("btnCustomParameter.Image"), System.Drawing.Image)
        Me.btnCustomParameter.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnCustomParameter.Location = New System.Drawing.Point(21, 6)
        Me.btnCustomParameter.Name = "btnCustomParameter"
        Me.btnCustomParameter.Size = New System.Drawing.Size(58, 45)
        Me.btnCustomParameter.TabIndex = 230
        Me.btnCustomParameter.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnCustomParameter.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gray
        Me.Label25.Location = New System.Drawing.Point(34, 54)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 12)
        Me.Label25.TabIndex = 95
        Me.Label25.Text = "Format"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel21
        '
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.Label24)
        Me.Panel21.Controls.Add(Me.StatusStrip6)
        Me.Panel21.Location = New System.Drawing.Point(7, 4)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(114, 69)
        Me.Panel21.TabIndex = 74
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gray
        Me.Label24.Location = New System.Drawing.Point(17, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(72, 12)
        Me.Label24.TabIndex = 94
        Me.Label24.Text = "Temporary Style"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabHelp
        '
        Me.TabHelp.Controls.Add(Me.Panel20)
        Me.TabHelp.Controls.Add(Me.Label27)
        Me.TabHelp.Controls.Add(Me.Panel27)
        Me.TabHelp.Controls.Add(Me.Panel25)
        Me.TabHelp.Controls.Add(Me.Panel23)
        Me.TabHelp.Location = New System.Drawing.Point(4, 23)
        Me.TabHelp.Name = "TabHelp"
        Me.TabHelp.Size = New System.Drawing.Size(1119, 81)
        Me.TabHelp.TabIndex = 6
        Me.TabHelp.Text = "Help"
        Me.TabHelp.UseVisualStyleBackColor = True
        '
        'Panel20
        '
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.btnAbout)
        Me.Panel20.Controls.Add(Me.Panel28)
        Me.Panel20.Location = New System.Drawing.Point(185, 3)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(95, 69)
        Me.Panel20.TabIndex = 26
        '
        'btnAbout
        '
        Me.btnAbout.BackColor = System.Drawing.Color.White
        Me.btnAbout.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAbout.FlatAppearance.BorderSize = 2
        Me.btnAbout.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAbout.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.btnAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAbout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnAbout.ForeColor = System.Drawing.Color.Black
        Me.btnAbout.Image = CType(resources.GetObject("btnAbout.Image"), System.Drawing.Image)
        Me.btnAbout.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnAbout.Location = New System.Drawing.Point(15, 2)
        Me.btnAbout.Name = "btnAbout"
        Me.btnAbout.Size = New System.Drawing.Size(64, 61)
        Me.btnAbout.TabIndex = 3
        Me.btnAbout.Text = "About"
        Me.btnAbout.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnAbout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnAbout.UseVisualStyleBackColor = False
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Location = New System.Drawing.Point(145, -1)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(143, 69)
        Me.Panel28.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic)
        Me.Label27.ForeColor = System.Drawing.Color.Orange
        Me.Label27.Location = New System.Drawing.Point(990, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 13)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "ELRANEX SQL for Oracle v 7"
        '
        'Panel27
        '
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.LinkLabel3)
        Me.Panel27.Controls.Add(Me.PictureBox1)
        Me.Panel27.Controls.Add(Me.LinkLabel2)
        Me.Panel27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Panel27.Location = New System.Drawing.Point(280, 3)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(224, 69)
        Me.Panel27.TabIndex = 23
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel3.Location = New System.Drawing.Point(80, 38)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(73, 15)
        Me.LinkLabel3.TabIndex = 22
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Know more!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = CType(resources.GetObject("PictureBox1.InitialImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(15, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LinkLabel2.Location = New System.Drawing.Point(79, 16)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(131, 15)
        Me.LinkLabel2.TabIndex = 20
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Active the product now!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel25
        '
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.btnFeedback)
        Me.Panel25.Controls.Add(Me.Panel26)
        Me.Panel25.Location = New System.Drawing.Point(95, 3)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(90, 69)
        Me.Panel25.TabIndex = 1
        '
        'btnFeedback
        '
        Me.btnFeedback.BackColor = System.Drawing.Color.White
        Me.btnFeedback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFeedback.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnFeedback.FlatAppearance.BorderSize = 2
        Me.btnFeedback.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFeedback.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnFeedback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFeedback.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFeedback.ForeColor = System.Drawing.Color.Black
        Me.btnFeedback.Image = CType(resources.GetObject("btnFeedback.Image"), System.Drawing.Image)
        Me.btnFeedback.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnFeedback.Location = New System.Drawing.Point(5, 2)
        Me.btnFeedback.Name = "btnFeedback"
        Me.btnFeedback.Size = New System.Drawing.Size(68, 61)
        Me.btnFeedback.TabIndex = 3
        Me.btnFeedback.Text = "Feedback"
        Me.btnFeedback.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnFeedback.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnFeedback.UseVisualStyleBackColor = False
        '
        'Panel26
        '
        Me.Panel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel26.Location = New System.Drawing.Point(145, -1)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(143, 69)
        Me.Panel26.TabIndex = 1
        '
        'Panel23
        '
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.btnELearning)
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Location = New System.Drawing.Point(3, 3)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(92, 69)
        Me.Panel23.TabIndex = 0
        '
        'btnELearning
        '
        Me.btnELearning.BackColor = System.Drawing.Color.White
        Me.btnELearning.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnELearning.FlatAppearance.BorderSize = 2
        Me.btnELearning.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnELearning.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnELearning.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnELearning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnELearning.ForeColor = System.Drawing.Color.Black
        Me.btnELearning.Image = CType(resources.GetObject("btnELearning.Image"), System.Drawing.Image)
        Me.btnELearning.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnELearning.Location = New System.Drawing.Point(11, 2)
        Me.btnELearning.Name = "btnELearning"
        Me.btnELearning.Size = New System.Drawing.Size(66, 61)
        Me.btnELearning.TabIndex = 2
        Me.btnELearning.Text = "E-help"
        Me.btnELearning.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnELearning.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnELearning.UseVisualStyleBackColor = False
        '
        'Panel24
        '
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Location = New System.Drawing.Point(145, -1)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(143, 69)
        Me.Panel24.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Chocolate
        Me.Label7.Location = New System.Drawing.Point(1034, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 178
        Me.Label7.Text = "ELRANEX SQL"
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.toolStripSeparator, Me.btnUpdatemenu, Me.PrintToolStripButton, Me.ToolStripDropDownButton3})
        Me.ToolStrip3.Location = New System.Drawing.Point(5, 1)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(153, 25)
        Me.ToolStrip3.TabIndex = 179
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        Me.NewToolStripButton.ToolTipText = "New task"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        Me.OpenToolStripButton.ToolTipText = "Open a saved query"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save - Ctrl + S"
        Me.SaveToolStripButton.ToolTipText = "Save current table "
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'btnUpdatemenu
        '
        Me.btnUpdatemenu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnUpdatemenu.Image = CType(resources.GetObject("btnUpdatemenu.Image"), System.Drawing.Image)
        Me.btnUpdatemenu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnUpdatemenu.Name = "btnUpdatemenu"
        Me.btnUpdatemenu.Size = New System.Drawing.Size(23, 22)
        Me.btnUpdatemenu.Text = "Updates"
        Me.btnUpdatemenu.ToolTipText = "Check for updates"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Exit"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTaskToolStripMenuItem, Me.OpenSavedQueryToolStripMenuItem, Me.SaveTableToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem})
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(29, 22)
        Me.ToolStripDropDownButton3.Text = "ToolStripDropDownButton3"
        '
        'NewTaskToolStripMenuItem
        '
        Me.NewTaskToolStripMenuItem.CheckOnClick = True
        Me.NewTaskToolStripMenuItem.Name = "NewTaskToolStripMenuItem"
        Me.NewTaskToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.NewTaskToolStripMenuItem.Text = "New Task"
        '
        'OpenSavedQueryToolStripMenuItem
        '
        Me.OpenSavedQueryToolStripMenuItem.CheckOnClick = True
        Me.OpenSavedQueryToolStripMenuItem.Name = "OpenSavedQueryToolStripMenuItem"
        Me.OpenSavedQueryToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.OpenSavedQueryToolStripMenuItem.Text = "Open Query"
        '
        'SaveTableToolStripMenuItem
        '
        Me.SaveTableToolStripMenuItem.CheckOnClick = True
        Me.SaveTableToolStripMenuItem.Name = "SaveTableToolStripMenuItem"
        Me.SaveTableToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveTableToolStripMenuItem.Text = "Save Table"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.CheckOnClick = True
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'txthideplatform
        '
        Me.txthideplatform.Location = New System.Drawing.Point(502, 577)
        Me.txthideplatform.Name = "txthideplatform"
        Me.txthideplatform.Size = New System.Drawing.Size(29, 20)
        Me.txthideplatform.TabIndex = 180
        '
        'LinkLabel1
        '
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.DarkBlue
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Chocolate
        Me.LinkLabel1.Location = New System.Drawing.Point(191, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(45, 15)
        Me.LinkLabel1.TabIndex = 181
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Sign in"
        '
        'pnlCount
        '
        Me.pnlCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlCount.BackColor = System.Drawing.Color.White
        Me.pnlCount.Controls.Add(Me.lblAllcount2)
        Me.pnlCount.Controls.Add(Me.lblAllCount)
        Me.pnlCount.Location = New System.Drawing.Point(12, 573)
        Me.pnlCount.Name = "pnlCount"
        Me.pnlCount.Size = New System.Drawing.Size(226, 25)
        Me.pnlCount.TabIndex = 184
        '
        'lblAllcount2
        '
        Me.lblAllcount2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAllcount2.AutoSize = True
        Me.lblAllcount2.Font = New System.Drawing.Font("Lucida Fax", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllcount2.ForeColor = System.Drawing.Color.Black
        Me.lblAllcount2.Location = New System.Drawing.Point(4, 7)
        Me.lblAllcount2.Name = "lblAllcount2"
        Me.lblAllcount2.Size = New System.Drawing.Size(13, 14)
        Me.lblAllcount2.TabIndex = 226
        Me.lblAllcount2.Text = "?"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = CType(resources.GetObject("PictureBox4.InitialImage"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(243, 4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox4.TabIndex = 185
        Me.PictureBox4.TabStop = False
        '
        'tt1
        '
        Me.tt1.AutoPopDelay = 5000
        Me.tt1.BackColor = System.Drawing.Color.Yellow
        Me.tt1.ForeColor = System.Drawing.Color.Black
        Me.tt1.InitialDelay = 200
        Me.tt1.ReshowDelay = 100
        Me.tt1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'btnShowMenu
        '
        Me.btnShowMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnShowMenu.BackColor = System.Drawing.Color.Transparent
        Me.btnShowMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShowMenu.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnShowMenu.FlatAppearance.BorderSize = 0
        Me.btnShowMenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowMenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnShowMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowMenu.Image = CType(resources.GetObject("btnShowMenu.Image"), System.Drawing.Image)
        Me.btnShowMenu.Location = New System.Drawing.Point(1106, 4)
        Me.btnShowMenu.Name = "btnShowMenu"
        Me.btnShowMenu.Size = New System.Drawing.Size(22, 20)
        Me.btnShowMenu.TabIndex = 230
        Me.tt1.SetToolTip(Me.btnShowMenu, "Show/Hide Ribbon Menu")
        Me.btnShowMenu.UseVisualStyleBackColor = False
        '
        'btnhideMenu
        '
        Me.btnhideMenu.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnhideMenu.BackColor = System.Drawing.Color.Transparent
        Me.btnhideMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnhideMenu.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnhideMenu.FlatAppearance.BorderSize = 0
        Me.btnhideMenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnhideMenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnhideMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnhideMenu.Image = CType(resources.GetObject("btnhideMenu.Image"), System.Drawing.Image)
        Me.btnhideMenu.Location = New System.Drawing.Point(1105, 2)
        Me.btnhideMenu.Name = "btnhideMenu"
        Me.btnhideMenu.Size = New System.Drawing.Size(22, 20)
        Me.btnhideMenu.TabIndex = 231
        Me.tt1.SetToolTip(Me.btnhideMenu, "Show/Hide Ribbon Menu")
        Me.btnhideMenu.UseVisualStyleBackColor = False
        '
        'pbClose
        '
        Me.pbClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbClose.Image = CType(resources.GetObject("pbClose.Image"), System.Drawing.Image)
        Me.pbClose.Location = New System.Drawing.Point(4, 154)
        Me.pbClose.Name = "pbClose"
        Me.pbClose.Size = New System.Drawing.Size(16, 16)
        Me.pbClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbClose.TabIndex = 12
        Me.pbClose.TabStop = False
        Me.tt1.SetToolTip(Me.pbClose, "Close")
        '
        'pbClose1
        '
        Me.pbClose1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pbClose1.Image = CType(resources.GetObject("pbClose1.Image"), System.Drawing.Image)
        Me.pbClose1.Location = New System.Drawing.Point(6, 181)
        Me.pbClose1.Name = "pbClose1"
        Me.pbClose1.Size = New System.Drawing.Size(16, 16)
        Me.pbClose1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbClose1.TabIndex = 31
        Me.pbClose1.TabStop = False
        Me.tt1.SetToolTip(Me.pbClose1, "Close")
        '
        'lblshowuser
        '
        Me.lblshowuser.AutoSize = True
        Me.lblshowuser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblshowuser.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblshowuser.Location = New System.Drawing.Point(263, 1)
        Me.lblshowuser.Name = "lblshowuser"
        Me.lblshowuser.Size = New System.Drawing.Size(14, 15)
        Me.lblshowuser.TabIndex = 187
        Me.lblshowuser.Text = "?"
        '
        'cmsTreeview
        '
        Me.cmsTreeview.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ToolStripSeparator6, Me.TableInfoToolStripMenuItem, Me.ToolStripSeparator15, Me.AlphabeticalOrderToolStripMenuItem, Me.ComparatibleOrderToolStripMenuItem, Me.ToolStripSeparator16, Me.RefreshTreeviewToolStripMenuItem, Me.ReloadTreeviewToolStripMenuItem, Me.ToolStripSeparator17, Me.DisconnectToolStripMenuItem})
        Me.cmsTreeview.Name = "ContexTreeview"
        Me.cmsTreeview.Size = New System.Drawing.Size(178, 182)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InANewTabToolStripMenuItem, Me.InCurrentTabToolStripMenuItem, Me.InFloatingTabToolStripMenuItem})
        Me.OpenToolStripMenuItem.Image = CType(resources.GetObject("OpenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'InANewTabToolStripMenuItem
        '
        Me.InANewTabToolStripMenuItem.Image = CType(resources.GetObject("InANewTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InANewTabToolStripMenuItem.Name = "InANewTabToolStripMenuItem"
        Me.InANewTabToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.InANewTabToolStripMenuItem.Text = "In a new tab"
        '
        'InCurrentTabToolStripMenuItem
        '
        Me.InCurrentTabToolStripMenuItem.Name = "InCurrentTabToolStripMenuItem"
        Me.InCurrentTabToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.InCurrentTabToolStripMenuItem.Text = "In current tab"
        '
        'InFloatingTabToolStripMenuItem
        '
        Me.InFloatingTabToolStripMenuItem.Image = CType(resources.GetObject("InFloatingTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InFloatingTabToolStripMenuItem.Name = "InFloatingTabToolStripMenuItem"
        Me.InFloatingTabToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.InFloatingTabToolStripMenuItem.Text = "In floating tab"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(174, 6)
        '
        'TableInfoToolStripMenuItem
        '
        Me.TableInfoToolStripMenuItem.Image = CType(resources.GetObject("TableInfoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TableInfoToolStripMenuItem.Name = "TableInfoToolStripMenuItem"
        Me.TableInfoToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.TableInfoToolStripMenuItem.Text = "Preview Table"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(174, 6)
        '
        'AlphabeticalOrderToolStripMenuItem
        '
        Me.AlphabeticalOrderToolStripMenuItem.Image = CType(resources.GetObject("AlphabeticalOrderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AlphabeticalOrderToolStripMenuItem.Name = "AlphabeticalOrderToolStripMenuItem"
        Me.AlphabeticalOrderToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.AlphabeticalOrderToolStripMenuItem.Text = "Alphabetical order"
        '
        'ComparatibleOrderToolStripMenuItem
        '
        Me.ComparatibleOrderToolStripMenuItem.Name = "ComparatibleOrderToolStripMenuItem"
        Me.ComparatibleOrderToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ComparatibleOrderToolStripMenuItem.Text = "Comparatible order"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(174, 6)
        '
        'RefreshTreeviewToolStripMenuItem
        '
        Me.RefreshTreeviewToolStripMenuItem.Image = CType(resources.GetObject("RefreshTreeviewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RefreshTreeviewToolStripMenuItem.Name = "RefreshTreeviewToolStripMenuItem"
        Me.RefreshTreeviewToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.RefreshTreeviewToolStripMenuItem.Text = "Refresh Treeview"
        '
        'ReloadTreeviewToolStripMenuItem
        '
        Me.ReloadTreeviewToolStripMenuItem.Name = "ReloadTreeviewToolStripMenuItem"
        Me.ReloadTreeviewToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.ReloadTreeviewToolStripMenuItem.Text = "Reload Treeview"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(174, 6)
        '
        'DisconnectToolStripMenuItem
        '
        Me.DisconnectToolStripMenuItem.Image = CType(resources.GetObject("DisconnectToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DisconnectToolStripMenuItem.Name = "DisconnectToolStripMenuItem"
        Me.DisconnectToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.DisconnectToolStripMenuItem.Text = "Disconnect"
        '
        'ToolStrip8
        '
        Me.ToolStrip8.BackColor = System.Drawing.Color.White
        Me.ToolStrip8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip8.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip8.GripMargin = New System.Windows.Forms.Padding(0)
        Me.ToolStrip8.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsTablesOpen, Me.tsTablesClose})
        Me.ToolStrip8.Location = New System.Drawing.Point(2, 292)
        Me.ToolStrip8.Name = "ToolStrip8"
        Me.ToolStrip8.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip8.Size = New System.Drawing.Size(35, 85)
        Me.ToolStrip8.TabIndex = 224
        Me.ToolStrip8.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        '
        'tsTablesOpen
        '
        Me.tsTablesOpen.AutoToolTip = True
        Me.tsTablesOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsTablesOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte), True)
        Me.tsTablesOpen.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsTablesOpen.Name = "tsTablesOpen"
        Me.tsTablesOpen.Size = New System.Drawing.Size(16, 82)
        Me.tsTablesOpen.Text = "Expand >"
        Me.tsTablesOpen.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.tsTablesOpen.ToolTipText = "Expand spreadsheet"
        '
        'tsTablesClose
        '
        Me.tsTablesClose.AutoToolTip = True
        Me.tsTablesClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsTablesClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsTablesClose.DoubleClickEnabled = True
        Me.tsTablesClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsTablesClose.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.tsTablesClose.Name = "tsTablesClose"
        Me.tsTablesClose.Size = New System.Drawing.Size(16, 82)
        Me.tsTablesClose.Text = "Collapse <"
        Me.tsTablesClose.TextDirection = System.Windows.Forms.ToolStripTextDirection.Vertical270
        Me.tsTablesClose.ToolTipText = "Collapse spreadsheet"
        '
        'cboSelectdb
        '
        Me.cboSelectdb.FormattingEnabled = True
        Me.cboSelectdb.Location = New System.Drawing.Point(97, 137)
        Me.cboSelectdb.Name = "cboSelectdb"
        Me.cboSelectdb.Size = New System.Drawing.Size(134, 21)
        Me.cboSelectdb.TabIndex = 225
        '
        'cmsColumnHeader
        '
        Me.cmsColumnHeader.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FilterToolStripMenuItem, Me.ClearAllSortToolStripMenuItem, Me.ToolStripSeparator3, Me.GetColumnNumberToolStripMenuItem, Me.SwapFirstColumnWithLastToolStripMenuItem, Me.ShowHideColumnToolStripMenuItem1, Me.SortColumnToolStripMenuItem})
        Me.cmsColumnHeader.Name = "ContextMenuStrip1"
        Me.cmsColumnHeader.Size = New System.Drawing.Size(180, 164)
        '
        'FilterToolStripMenuItem
        '
        Me.FilterToolStripMenuItem.Image = CType(resources.GetObject("FilterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FilterToolStripMenuItem.Name = "FilterToolStripMenuItem"
        Me.FilterToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.FilterToolStripMenuItem.Text = "Clear Filter"
        '
        'ClearAllSortToolStripMenuItem
        '
        Me.ClearAllSortToolStripMenuItem.Image = CType(resources.GetObject("ClearAllSortToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearAllSortToolStripMenuItem.Name = "ClearAllSortToolStripMenuItem"
        Me.ClearAllSortToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ClearAllSortToolStripMenuItem.Text = "Clear All Sort"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(176, 6)
        '
        'GetColumnNumberToolStripMenuItem
        '
        Me.GetColumnNumberToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnNumberToolStripMenuItem, Me.ColumnTextToolStripMenuItem})
        Me.GetColumnNumberToolStripMenuItem.Image = CType(resources.GetObject("GetColumnNumberToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetColumnNumberToolStripMenuItem.Name = "GetColumnNumberToolStripMenuItem"
        Me.GetColumnNumberToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.GetColumnNumberToolStripMenuItem.Text = "Format Column"
        '
        'ColumnNumberToolStripMenuItem
        '
        Me.ColumnNumberToolStripMenuItem.Image = CType(resources.GetObject("ColumnNumberToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ColumnNumberToolStripMenuItem.Name = "ColumnNumberToolStripMenuItem"
        Me.ColumnNumberToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ColumnNumberToolStripMenuItem.Text = "Column Number"
        '
        'ColumnTextToolStripMenuItem
        '
        Me.ColumnTextToolStripMenuItem.Name = "ColumnTextToolStripMenuItem"
        Me.ColumnTextToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.ColumnTextToolStripMenuItem.Text = "Column Name"
        '
        'SwapFirstColumnWithLastToolStripMenuItem
        '
        Me.SwapFirstColumnWithLastToolStripMenuItem.Name = "SwapFirstColumnWithLastToolStripMenuItem"
        Me.SwapFirstColumnWithLastToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.SwapFirstColumnWithLastToolStripMenuItem.Text = "Swap Columns"
        '
        'ShowHideColumnToolStripMenuItem1
        '
        Me.ShowHideColumnToolStripMenuItem1.Image = CType(resources.GetObject("ShowHideColumnToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ShowHideColumnToolStripMenuItem1.Name = "ShowHideColumnToolStripMenuItem1"
        Me.ShowHideColumnToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ShowHideColumnToolStripMenuItem1.Text = "Show/Hide Column"
        '
        'spc1
        '
        Me.spc1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spc1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spc1.Location = New System.Drawing.Point(19, 187)
        Me.spc1.Name = "spc1"
        '
        'spc1.Panel1
        '
        Me.spc1.Panel1.BackColor = System.Drawing.Color.White
        Me.spc1.Panel1.Controls.Add(Me.TCTreev)
        Me.spc1.Panel1.Controls.Add(Me.ToolStrip1)
        Me.spc1.Panel1.Controls.Add(Me.pnlSearchTree)
        Me.spc1.Panel1MinSize = 125
        '
        'spc1.Panel2
        '
        Me.spc1.Panel2.BackColor = System.Drawing.Color.White
        Me.spc1.Panel2.Controls.Add(Me.scMainTabControl)
        Me.spc1.Panel2MinSize = 100
        Me.spc1.Size = New System.Drawing.Size(1113, 381)
        Me.spc1.SplitterDistance = 245
        Me.spc1.TabIndex = 229
        '
        'TCTreev
        '
        Me.TCTreev.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TCTreev.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TCTreev.Controls.Add(Me.tab1)
        Me.TCTreev.Controls.Add(Me.tab2)
        Me.TCTreev.Controls.Add(Me.tab3)
        Me.TCTreev.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TCTreev.HotTrack = True
        Me.TCTreev.ImageList = Me.ImgList
        Me.TCTreev.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TCTreev.Location = New System.Drawing.Point(4, 66)
        Me.TCTreev.Name = "TCTreev"
        Me.TCTreev.SelectedIndex = 0
        Me.TCTreev.ShowToolTips = True
        Me.TCTreev.Size = New System.Drawing.Size(237, 307)
        Me.TCTreev.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TCTreev.TabIndex = 223
        '
        'tab1
        '
        Me.tab1.BackColor = System.Drawing.Color.White
        Me.tab1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tab1.Controls.Add(Me.Tree1)
        Me.tab1.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tab1.ImageIndex = 18
        Me.tab1.Location = New System.Drawing.Point(4, 26)
        Me.tab1.Name = "tab1"
        Me.tab1.Size = New System.Drawing.Size(229, 277)
        Me.tab1.TabIndex = 0
        Me.tab1.Text = "Tables"
        '
        'Tree1
        '
        Me.Tree1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Tree1.Location = New System.Drawing.Point(0, 0)
        Me.Tree1.Name = "Tree1"
        Me.Tree1.Size = New System.Drawing.Size(229, 277)
        Me.Tree1.TabIndex = 0
        '
        'tab2
        '
        Me.tab2.BackColor = System.Drawing.Color.Transparent
        Me.tab2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.tab2.Controls.Add(Me.tree2)
        Me.tab2.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab2.ImageIndex = 9
        Me.tab2.Location = New System.Drawing.Point(4, 26)
        Me.tab2.Name = "tab2"
        Me.tab2.Size = New System.Drawing.Size(229, 277)
        Me.tab2.TabIndex = 1
        Me.tab2.Text = "Procedures"
        '
        'tree2
        '
        Me.tree2.BackColor = System.Drawing.Color.White
        Me.tree2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tree2.Location = New System.Drawing.Point(0, 0)
        Me.tree2.Name = "tree2"
        Me.tree2.Size = New System.Drawing.Size(229, 277)
        Me.tree2.TabIndex = 0
        '
        'tab3
        '
        Me.tab3.BackColor = System.Drawing.Color.Transparent
        Me.tab3.Controls.Add(Me.tree3)
        Me.tab3.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab3.ImageIndex = 10
    End Sub
End Class
