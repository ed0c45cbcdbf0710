<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrimaryKey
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
        Me.rb2 = New System.Windows.Forms.RadioButton()
        Me.rb1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAddPrimaryKey = New System.Windows.Forms.Button()
        Me.cboColumn = New System.Windows.Forms.ComboBox()
        Me.txtColName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'rb2
        '
        Me.rb2.AutoSize = True
        Me.rb2.Location = New System.Drawing.Point(184, 54)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(162, 17)
        Me.rb2.TabIndex = 22
        Me.rb2.TabStop = True
        Me.rb2.Text = "A new autoincrement column"
        Me.rb2.UseVisualStyleBackColor = True
        '
        'rb1
        '
        Me.rb1.AutoSize = True
        Me.rb1.Location = New System.Drawing.Point(52, 54)
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(113, 17)
        Me.rb1.TabIndex = 21
        Me.rb1.TabStop = True
        Me.rb1.Text = "An existing column"
        Me.rb1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(372, 26)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Important! Once the column is added, the current table must be reloaded and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "will be lost all changes " & _
            "made in it. "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "Column name: "
        '
        'btnAddPrimaryKey
        '
        Me.btnAddPrimaryKey.Location = New System.Drawing.Point(265, 87)
        Me.btnAddPrimaryKey.Name = "btnAddPrimaryKey"
        Me.btnAddPrimaryKey.Size = New System.Drawing.Size(67, 23)
        Me.btnAddPrimaryKey.TabIndex = 17
        Me.btnAddPrimaryKey.Text = "Add"
        Me.btnAddPrimaryKey.UseVisualStyleBackColor = True
        '
        'cboColumn
        '
        Me.cboColumn.FormattingEnabled = True
        Me.cboColumn.Location = New System.Drawing.Point(123, 89)
        Me.cboColumn.Name = "cboColumn"
        Me.cboColumn.Size = New System.Drawing.Size(133, 21)
        Me.cboColumn.TabIndex = 23
        '
        'txtColName
        '
        Me.txtColName.Location = New System.Drawing.Point(123, 89)
        Me.txtColName.Name = "txtColName"
        Me.txtColName.Size = New System.Drawing.Size(133, 20)
        Me.txtColName.TabIndex = 24
        '
        'frmPrimaryKey
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(393, 126)
        Me.Controls.Add(Me.txtColName)
        Me.Controls.Add(Me.cboColumn)
        Me.Controls.Add(Me.rb2)
        Me.Controls.Add(Me.rb1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnAddPrimaryKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPrimaryKey"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add primary key column"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rb2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAddPrimaryKey As System.Windows.Forms.Button
    Friend WithEvents cboColumn As System.Windows.Forms.ComboBox
    Friend WithEvents txtColName As System.Windows.Forms.TextBox
End Class
