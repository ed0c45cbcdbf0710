<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmlogin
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbldb = New System.Windows.Forms.Label()
        Me.txtEngine = New System.Windows.Forms.TextBox()
        Me.lblfor = New System.Windows.Forms.Label()
        Me.ch1 = New System.Windows.Forms.CheckBox()
        Me.ch2 = New System.Windows.Forms.CheckBox()
        Me.lblsv = New System.Windows.Forms.Label()
        Me.cboServer = New System.Windows.Forms.ComboBox()
        Me.lbluser = New System.Windows.Forms.Label()
        Me.txtUser = New System.Windows.Forms.TextBox()
        Me.lblpw = New System.Windows.Forms.Label()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.lblcdb = New System.Windows.Forms.Label()
        Me.cboDatabase = New System.Windows.Forms.ComboBox()
        Me.lbladb = New System.Windows.Forms.Label()
        Me.btndb = New System.Windows.Forms.Button()
        Me.txtlg = New System.Windows.Forms.TextBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnVa = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbldb
        '
        Me.lbldb.Location = New System.Drawing.Point(12, 15)
        Me.lbldb.Name = "lbldb"
        Me.lbldb.Size = New System.Drawing.Size(110, 20)
        Me.lbldb.TabIndex = 0
        Me.lbldb.Text = "Current engine :"
        '
        'txtEngine
        '
        Me.txtEngine.Location = New System.Drawing.Point(125, 12)
        Me.txtEngine.Name = "txtEngine"
        Me.txtEngine.Size = New System.Drawing.Size(120, 20)
        Me.txtEngine.TabIndex = 1
        '
        'lblfor
        '
        Me.lblfor.Location = New System.Drawing.Point(255, 15)
        Me.lblfor.Name = "lblfor"
        Me.lblfor.Size = New System.Drawing.Size(90, 20)
        Me.lblfor.TabIndex = 2
        Me.lblfor.Text = "For Oracle"
        '
        'ch1
        '
        Me.ch1.Location = New System.Drawing.Point(12, 45)
        Me.ch1.Name = "ch1"
        Me.ch1.Size = New System.Drawing.Size(120, 23)
        Me.ch1.TabIndex = 3
        Me.ch1.Text = "Windows user"
        '
        'ch2
        '
        Me.ch2.Location = New System.Drawing.Point(150, 45)
        Me.ch2.Name = "ch2"
        Me.ch2.Size = New System.Drawing.Size(120, 23)
        Me.ch2.TabIndex = 4
        Me.ch2.Text = "SQL user"
        '
        'lblsv
        '
        Me.lblsv.Location = New System.Drawing.Point(12, 78)
        Me.lblsv.Name = "lblsv"
        Me.lblsv.Size = New System.Drawing.Size(110, 20)
        Me.lblsv.TabIndex = 5
        Me.lblsv.Text = "Server :"
        '
        'cboServer
        '
        Me.cboServer.Location = New System.Drawing.Point(125, 75)
        Me.cboServer.Name = "cboServer"
        Me.cboServer.Size = New System.Drawing.Size(220, 20)
        Me.cboServer.TabIndex = 6
        '
        'lbluser
        '
        Me.lbluser.Location = New System.Drawing.Point(12, 108)
        Me.lbluser.Name = "lbluser"
        Me.lbluser.Size = New System.Drawing.Size(110, 20)
        Me.lbluser.TabIndex = 7
        Me.lbluser.Text = "User :"
        '
        'txtUser
        '
        Me.txtUser.Location = New System.Drawing.Point(125, 105)
        Me.txtUser.Name = "txtUser"
        Me.txtUser.Size = New System.Drawing.Size(220, 20)
        Me.txtUser.TabIndex = 8
        '
        'lblpw
        '
        Me.lblpw.Location = New System.Drawing.Point(12, 138)
        Me.lblpw.Name = "lblpw"
        Me.lblpw.Size = New System.Drawing.Size(110, 20)
        Me.lblpw.TabIndex = 9
        Me.lblpw.Text = "Password :"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(125, 135)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(220, 20)
        Me.txtPassword.TabIndex = 10
        '
        'lblcdb
        '
        Me.lblcdb.Location = New System.Drawing.Point(12, 171)
        Me.lblcdb.Name = "lblcdb"
        Me.lblcdb.Size = New System.Drawing.Size(110, 20)
        Me.lblcdb.TabIndex = 11
        Me.lblcdb.Text = "Current tablespace :"
        '
        'cboDatabase
        '
        Me.cboDatabase.Location = New System.Drawing.Point(125, 168)
        Me.cboDatabase.Name = "cboDatabase"
        Me.cboDatabase.Size = New System.Drawing.Size(220, 20)
        Me.cboDatabase.TabIndex = 12
        '
        'lbladb
        '
        Me.lbladb.Location = New System.Drawing.Point(12, 204)
        Me.lbladb.Name = "lbladb"
        Me.lbladb.Size = New System.Drawing.Size(110, 20)
        Me.lbladb.TabIndex = 13
        Me.lbladb.Text = "Add tablespace"
        '
        'btndb
        '
        Me.btndb.Location = New System.Drawing.Point(125, 199)
        Me.btndb.Name = "btndb"
        Me.btndb.Size = New System.Drawing.Size(75, 23)
        Me.btndb.TabIndex = 14
        Me.btndb.Text = "Add"
        '
        'txtlg
        '
        Me.txtlg.Location = New System.Drawing.Point(12, 240)
        Me.txtlg.Name = "txtlg"
        Me.txtlg.Size = New System.Drawing.Size(40, 20)
        Me.txtlg.TabIndex = 15
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(189, 240)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 16
        Me.btnBack.Text = "Back"
        '
        'btnVa
        '
        Me.btnVa.Location = New System.Drawing.Point(270, 240)
        Me.btnVa.Name = "btnVa"
        Me.btnVa.Size = New System.Drawing.Size(75, 23)
        Me.btnVa.TabIndex = 17
        Me.btnVa.Text = "Accept"
        Me.txtEngine.ReadOnly = True
        Me.txtEngine.Text = "Oracle"
        Me.cboServer.Text = "localhost"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ch2.Checked = True
        '
        'frmlogin
        '
        Me.AcceptButton = Me.btnVa
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 278)
        Me.Controls.Add(Me.lbldb)
        Me.Controls.Add(Me.txtEngine)
        Me.Controls.Add(Me.lblfor)
        Me.Controls.Add(Me.ch1)
        Me.Controls.Add(Me.ch2)
        Me.Controls.Add(Me.lblsv)
        Me.Controls.Add(Me.cboServer)
        Me.Controls.Add(Me.lbluser)
        Me.Controls.Add(Me.txtUser)
        Me.Controls.Add(Me.lblpw)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.lblcdb)
        Me.Controls.Add(Me.cboDatabase)
        Me.Controls.Add(Me.lbladb)
        Me.Controls.Add(Me.btndb)
        Me.Controls.Add(Me.txtlg)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.btnVa)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmlogin"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Connection"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbldb As System.Windows.Forms.Label
    Friend WithEvents txtEngine As System.Windows.Forms.TextBox
    Friend WithEvents lblfor As System.Windows.Forms.Label
    Friend WithEvents ch1 As System.Windows.Forms.CheckBox
    Friend WithEvents ch2 As System.Windows.Forms.CheckBox
    Friend WithEvents lblsv As System.Windows.Forms.Label
    Friend WithEvents cboServer As System.Windows.Forms.ComboBox
    Friend WithEvents lbluser As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents lblpw As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents lblcdb As System.Windows.Forms.Label
    Friend WithEvents cboDatabase As System.Windows.Forms.ComboBox
    Friend WithEvents lbladb As System.Windows.Forms.Label
    Friend WithEvents btndb As System.Windows.Forms.Button
    Friend WithEvents txtlg As System.Windows.Forms.TextBox
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnVa As System.Windows.Forms.Button
End Class
