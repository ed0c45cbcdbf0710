<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class db_new
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(db_new))
        Me.txtdatabase = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.txthidesv = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtsvshow = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtcnn = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.txtIntoDatabase = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbPermanent = New System.Windows.Forms.RadioButton()
        Me.rbTemporary = New System.Windows.Forms.RadioButton()
        Me.imglist = New System.Windows.Forms.ImageList(Me.components)
        Me.hp1 = New System.Windows.Forms.HelpProvider()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtdatabase
        '
        Me.txtdatabase.Location = New System.Drawing.Point(216, 80)
        Me.txtdatabase.Name = "txtdatabase"
        Me.txtdatabase.Size = New System.Drawing.Size(192, 20)
        Me.txtdatabase.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(213, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Add new tablespace :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Current tablespace(s) :"
        '
        'btnAdd
        '
        Me.btnAdd.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Meiryo", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnAdd.Location = New System.Drawing.Point(333, 176)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 24)
        Me.btnAdd.TabIndex = 4
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'txthidesv
        '
        Me.txthidesv.Location = New System.Drawing.Point(324, 241)
        Me.txthidesv.Name = "txthidesv"
        Me.txthidesv.Size = New System.Drawing.Size(64, 20)
        Me.txthidesv.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label3.Location = New System.Drawing.Point(12, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(133, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Current Server Name: "
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Orange
        Me.GroupBox1.Controls.Add(Me.txtsvshow)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(-8, -12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(449, 54)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'txtsvshow
        '
        Me.txtsvshow.BackColor = System.Drawing.Color.Gainsboro
        Me.txtsvshow.Location = New System.Drawing.Point(141, 16)
        Me.txtsvshow.Name = "txtsvshow"
        Me.txtsvshow.ReadOnly = True
        Me.txtsvshow.Size = New System.Drawing.Size(242, 20)
        Me.txtsvshow.TabIndex = 92
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(208, 206)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(211, 10)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        '
        'txtcnn
        '
        Me.txtcnn.Location = New System.Drawing.Point(248, 241)
        Me.txtcnn.Name = "txtcnn"
        Me.txtcnn.Size = New System.Drawing.Size(70, 20)
        Me.txtcnn.TabIndex = 15
        '
        'btnRefresh
        '
        Me.btnRefresh.FlatAppearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Font = New System.Drawing.Font("Meiryo", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Image = CType(resources.GetObject("btnRefresh.Image"), System.Drawing.Image)
        Me.btnRefresh.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRefresh.Location = New System.Drawing.Point(119, 267)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(83, 23)
        Me.btnRefresh.TabIndex = 21
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TreeView1.Location = New System.Drawing.Point(14, 64)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(188, 197)
        Me.TreeView1.TabIndex = 34
        '
        'txtIntoDatabase
        '
        Me.txtIntoDatabase.Location = New System.Drawing.Point(216, 119)
        Me.txtIntoDatabase.Name = "txtIntoDatabase"
        Me.txtIntoDatabase.Size = New System.Drawing.Size(192, 20)
        Me.txtIntoDatabase.TabIndex = 35
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(215, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "From datafile :"
        '
        'rbPermanent
        '
        Me.rbPermanent.AutoSize = True
        Me.rbPermanent.Location = New System.Drawing.Point(333, 149)
        Me.rbPermanent.Name = "rbPermanent"
        Me.rbPermanent.Size = New System.Drawing.Size(76, 17)
        Me.rbPermanent.TabIndex = 37
        Me.rbPermanent.TabStop = True
        Me.rbPermanent.Text = "Permanent"
        Me.rbPermanent.UseVisualStyleBackColor = True
        '
        'rbTemporary
        '
        Me.rbTemporary.AutoSize = True
        Me.rbTemporary.Location = New System.Drawing.Point(251, 149)
        Me.rbTemporary.Name = "rbTemporary"
        Me.rbTemporary.Size = New System.Drawing.Size(75, 17)
        Me.rbTemporary.TabIndex = 38
        Me.rbTemporary.TabStop = True
        Me.rbTemporary.Text = "Temporary"
        Me.rbTemporary.UseVisualStyleBackColor = True
        '
        'imglist
        '
        Me.imglist.ImageStream = CType(resources.GetObject("imglist.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imglist.TransparentColor = System.Drawing.Color.Transparent
        Me.imglist.Images.SetKeyName(0, "1399368153__structure.png")
        Me.imglist.Images.SetKeyName(1, "1391908904_80980.bmp")
        Me.imglist.Images.SetKeyName(2, "1399364643_database.png")
        Me.imglist.Images.SetKeyName(3, "1399364534_accept_database.png")
        '
        'db_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(424, 304)
        Me.Controls.Add(Me.rbTemporary)
        Me.Controls.Add(Me.rbPermanent)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtIntoDatabase)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.txtcnn)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txthidesv)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtdatabase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "db_new"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Tablespace"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtdatabase As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txthidesv As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtcnn As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents txtsvshow As System.Windows.Forms.TextBox
    Friend WithEvents txtIntoDatabase As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbPermanent As System.Windows.Forms.RadioButton
    Friend WithEvents rbTemporary As System.Windows.Forms.RadioButton
    Friend WithEvents imglist As System.Windows.Forms.ImageList
    Friend WithEvents hp1 As System.Windows.Forms.HelpProvider
End Class
