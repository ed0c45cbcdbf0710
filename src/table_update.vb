Imports Oracle.DataAccess.Client

''' <summary>
''' Form that builds one ALTER TABLE statement for the table named in the settings and runs it
''' against Oracle. The user picks add, remove or update with the radio buttons, unlocks the inputs
''' with btnSelect, builds a column preview with btnAdd, turns it into the statement in txtresult
''' with btnAdd1, and runs it with btnExecute, which then resets the inputs through btnDiscard.
''' </summary>
Public Class table_update
    ''' <summary>
    ''' The connection, adapter, command and data set are form-level, but btnRefresh and btnExecute
    ''' each make a new connection on every click, so no open connection carries over between
    ''' clicks.
    ''' </summary>
    Dim adap As Oracle.DataAccess.Client.OracleDataAdapter
    Dim con As Oracle.DataAccess.Client.OracleConnection
    Dim ds As DataSet
    Dim cmd As Oracle.DataAccess.Client.OracleCommand
    ''' <summary>
    ''' Encrypt and Decrypt share this one provider, but each call sets its Key and Mode first, so
    ''' neither call depends on what the other left behind.
    ''' </summary>
    Dim DES As New Security.Cryptography.TripleDESCryptoServiceProvider                                     'Khai Báo Sử Dụng TripleDES Thuật Toán Mã Hóa 3Lần DES 
    Dim MD5 As New Security.Cryptography.MD5CryptoServiceProvider
    ''' <summary>
    ''' MD5 always yields 16 bytes, which TripleDES accepts as a two-part key, so the hash can go
    ''' straight into DES.Key. The text is read as ASCII first, so any non-ASCII character turns
    ''' into '?' before hashing.
    ''' </summary>
    Public Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(value))
    End Function
    ''' <summary>
    ''' Turns the ASCII bytes into TripleDES ciphertext and then Base64. With the default PKCS7
    ''' padding, a 5-character input pads to one 8-byte block and gives 12 Base64 characters, while
    ''' an 8-character input gains a whole padding block and gives 16 bytes, or 24 characters.
    ''' </summary>
    Public Function Encrypt(ByVal StringImput As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = Security.Cryptography.CipherMode.ECB
        Dim Buffer As Byte() = System.Text.ASCIIEncoding.ASCII.GetBytes(StringImput)
        Return Convert.ToBase64String(DES.CreateEncryptor.TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
    ''' <summary>
    ''' Undoes Encrypt step by step, so the same key text and ECB mode must be used. A string that
    ''' is not valid Base64 throws FormatException; on the load path, the Try in table_update_Load
    ''' catches it.
    ''' </summary>
    Public Function Decrypt(ByVal EncryptedString As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = Security.Cryptography.CipherMode.ECB
        Dim Buffer As Byte() = Convert.FromBase64String(EncryptedString)
        Return System.Text.Encoding.ASCII.GetString(DES.CreateDecryptor.TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
    ''' <summary>
    ''' Fills the hidden text boxes that the rest of the form reads: txtcnn holds the decrypted
    ''' connection string used by btnRefresh and btnExecute, and txthidetable holds the table name
    ''' used for the column query and the constraint names. It must run before any refresh.
    ''' </summary>
    Private Sub load_login_settings()
        txtcnn.Text = Decrypt(My.Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
        txthidetable.Text = My.Settings.Login_Table_Cnn
        txthidedatabase.Text = My.Settings.NoLogin_Database
        txthidesv.Text = My.Settings.NoLogin_Server
    End Sub
    Private Sub MyForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        ' The help file is looked up beside the executable, and topic id 6 is opened.
        hp1.HelpNamespace = Application.StartupPath & "\dochelp.chm"
        Help.ShowHelp(Me, hp1.HelpNamespace, HelpNavigator.TopicId, "6")
    End Sub
    Private Sub table_update_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.Frm_Color
        ' The type list is fixed, and whichever entry is chosen is pasted as is into the preview
        ' and the final statement.
        cboDataType.Items.Add("NVARCHAR")
        cboDataType.Items.Add("VARCHAR")
        cboDataType.Items.Add("VARCHAR2")
        cboDataType.Items.Add("CHAR")
        cboDataType.Items.Add("NCHAR")
        cboDataType.Items.Add("INTEGER")
        cboDataType.Items.Add("DECIMAL")
        cboDataType.Items.Add("FLOAT")
        cboDataType.Items.Add("DOUBLE PRECISION")
        cboDataType.Items.Add("REAL")
        cboDataType.Items.Add("NUMBER")
        cboDataType.Items.Add("NUMERIC")
        cboDataType.Items.Add("ROWID")
        cboDataType.Items.Add("UROWID")
        cboDataType.Items.Add("MONEY")
        cboDataType.Items.Add("BLOB")
        cboDataType.Items.Add("CLOB")
        cboDataType.Items.Add("TIME")
        cboDataType.Items.Add("DATE")
        cboDataType.Items.Add("DATETIME")
        cboDataType.Items.Add("BIT")
        cboDataType.Items.Add("RAW")
        cboDataType.Items.Add("LONG RAW")
        cboDataType.Items.Add("BFILE")
        cboDataType.Items.Add("TIMESTAMP")
        txtcolumn.Enabled = False
        cboDataType.Enabled = False
        cbNotNull.Enabled = False
        cbPK.Enabled = False
        btnAdd.Enabled = False
        btnAdd1.Enabled = False
        txtlength.Enabled = False
        ' The grid columns stay hidden until btnAdd1 adds the first row.
        dgv1.Columns(0).Visible = False
        dgv1.Columns(1).Visible = False
        dgv1.Columns(2).Visible = False
        dgv1.Columns(3).Visible = False
        ' Any error while loading settings or refreshing is swallowed here, which leaves the
        ' display boxes and the tree empty without a message.
        Try
            txthidesv.Visible = False
            txtcnn.Visible = False
            txthidedatabase.Visible = False
            txthidetable.Visible = False
            txthidetable1.Visible = False
            load_login_settings()
            txtservershow.Text = txthidesv.Text
            txtdbshow.Text = txthidedatabase.Text
            txtcurrenttable.Text = txthidetable.Text
            ' Runs the same handler as the refresh button, so the tree is filled the same way on
            ' load as on a manual refresh.
            btnRefresh.PerformClick()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Esc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Lists the columns of the table in txthidetable under one root node. user_tab_columns only
    ''' covers tables owned by the connected user, and the bind parameter matches the stored name
    ''' exactly, so a name typed in lower case for an unquoted Oracle table returns no rows and
    ''' leaves only the root.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            con = New Oracle.DataAccess.Client.OracleConnection(txtcnn.Text)
            Dim str1 As String = "Select COLUMN_NAME from user_tab_columns where table_name= :tname"
            Dim TreeNew As TreeNode
            Dim cmd1 As OracleCommand
            Dim reader1 As OracleDataReader
            Dim tblnames As TreeNode
            con.Open()
            cmd1 = New OracleCommand(str1, con)
            cmd1.Parameters.Add(New OracleParameter("tname", txthidetable.Text))
            reader1 = cmd1.ExecuteReader()
            TreeView1.ImageList = imglist
            TreeView1.SelectedImageIndex = 4
            TreeView1.ImageIndex = 3
            ' The tree is cleared before rebuilding so repeated refreshes don't stack duplicate
            ' roots.
            TreeView1.Nodes.Clear()
            tblnames = New TreeNode(txthidetable.Text)
            tblnames.ImageIndex = 0
            tblnames.SelectedImageIndex = 0
            TreeView1.Nodes.Add(tblnames)
            While reader1.Read()
                ' Column names become children of the root; TreeView1_AfterSelect later copies the
                ' selected node's text into txtcolumn.
                TreeView1.Nodes(0).Nodes.Add(New TreeNode(reader1.Item(0)))
            End While
            con.Close()
            TreeView1.Nodes(0).ForeColor = Color.DarkBlue
            For Each TreeNew In TreeView1.Nodes(0).Nodes
                TreeNew.ForeColor = Color.DarkBlue
                TreeNew.Tag = "Select table"
            Next
        Catch ex As Exception
            ' The connection is closed here too, so a failed query or read doesn't leave it open.
            If con IsNot Nothing Then con.Close()
            MsgBox("Error reading columns" & vbNewLine & "Cause : " & ex.Message, MsgBoxStyle.Exclamation, "Update info")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the text in txtresult through the adapter's Fill. A DDL statement returns no rows, so
    ''' ds stays empty, but the statement is still executed. The success message names txtcolumn
    ''' whatever the action was.
    ''' </summary>
    Private Sub btnExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExecute.Click
        Try
            con = New Oracle.DataAccess.Client.OracleConnection(txtcnn.Text)
            cmd = con.CreateCommand
            con.Open()
            adap = New Oracle.DataAccess.Client.OracleDataAdapter(txtresult.Text, con)
            ds = New Data.DataSet
            adap.Fill(ds)
            con.Close()
            MsgBox("Column '" & txtcolumn.Text & "' was updated", MsgBoxStyle.Information, "New table info")
            ' Resetting through btnDiscard empties the grid, so its one-row limit starts over for
            ' the next statement.
            btnDiscard.PerformClick()
        Catch ex As Exception
            If con IsNot Nothing Then con.Close()
            MsgBox("Error updating table" & vbNewLine & "Cause : " & ex.Message, MsgBoxStyle.Exclamation, "Execute info")
        End Try
    End Sub
    ''' <summary>
    ''' Unlocks the inputs for the chosen mode. Remove leaves type and length locked because a drop
    ''' only needs the name; cbNotNull_CheckedChanged can unlock the type later.
    ''' </summary>
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        If rbAdd.Checked = True Then
            txtcolumn.Enabled = True
            txtlength.Enabled = True
            cboDataType.Enabled = True
            cbNotNull.Enabled = True
            cbPK.Enabled = True
            btnAdd.Enabled = True
            txtpreview.Enabled = True
        ElseIf rbRemove.Checked = True Then
            txtcolumn.Enabled = True
            txtlength.Enabled = False
            cboDataType.Enabled = False
            cbNotNull.Enabled = True
            cbPK.Enabled = True
            btnAdd.Enabled = True
            txtpreview.Enabled = True
        ElseIf rbUpdate.Checked = True Then
            txtcolumn.Enabled = True
            txtlength.Enabled = True
            cboDataType.Enabled = True
            cbNotNull.Enabled = True
            cbPK.Enabled = True
            btnAdd.Enabled = True
            txtpreview.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the column definition in txtpreview. For example, column AGE, type NUMBER, length 3
    ''' and not null give "AGE NUMBER (3) NOT NULL". If the column name or type is empty, nothing
    ''' changes and btnAdd1 stays disabled.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        If rbAdd.Checked = True Or rbUpdate.Checked = True Then
            If cboDataType.Text <> "" And txtcolumn.Text <> "" Then
                btnAdd1.Enabled = True
                txtpreview.Text = txtcolumn.Text
                txtpreview.Text += " " + cboDataType.Text
                If txtlength.Text <> "" Then
                    txtpreview.Text += " (" & txtlength.Text & ")"
                End If
                If cbNotNull.Checked = True Then
                    txtpreview.Text += " NOT NULL"
                End If
            End If
        ElseIf rbRemove.Checked = True Then
            ' In remove mode the preview is just the column name; both cbPK branches do the same
            ' thing.
            If txtcolumn.Text <> "" Then
                If cbPK.Checked = True Then
                    btnAdd1.Enabled = True
                    txtpreview.Text = txtcolumn.Text
                Else
                    btnAdd1.Enabled = True
                    txtpreview.Text = txtcolumn.Text
                End If
            End If
        End If
    End Sub
    Private Sub btnAdd1_Click(sender As Object, e As EventArgs) Handles btnAdd1.Click
        dgv1.Columns(0).Visible = True
        dgv1.Columns(1).Visible = True
        dgv1.Columns(2).Visible = True
        dgv1.Columns(3).Visible = True
        ' btnAdd1 disables itself after each add, and this row-count check also refuses further
        ' rows, so a statement is built once per cycle until btnDiscard clears the grid.
        If dgv1.RowCount > 1 Then
            MsgBox("You can add only one row per update", MsgBoxStyle.Exclamation, "Update info")
        Else
            dgv1.Rows.Add(txtcolumn.Text, cboDataType.SelectedItem, cbNotNull.Checked, cbPK.Checked)
            dgv1.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.ColumnHeader)
            btnAdd1.Enabled = False
            If rbAdd.Checked = True Then
                ' Constraint names follow table_column_pk. For example, table EMP and column ID
                ' give "EMP_ID_pk PRIMARY KEY (ID)". The name uses txthidetable, while the target
                ' uses txtcurrenttable; on load both are filled from the same setting.
                If cbPK.Checked = True And cbNotNull.Checked = True Then
                    Dim sqlpk = txtcolumn.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "ADD COLUMN " + txtpreview.Text + ","
                    txtresult.Text += vbNewLine & "ADD CONSTRAINT " + txthidetable.Text + "_" + sqlpk + "_pk PRIMARY KEY (" + sqlpk + ")"
                    txtpreview.Clear()
                Else
                    Dim sql = txtpreview.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "ADD COLUMN " + sql
                End If
            ElseIf rbRemove.Checked = True Then
                ' Remove picks by checkbox. With PK and not null, it drops the constraint named by
                ' the same table_column_pk pattern, so only constraints built that way match. With
                ' not null alone, it changes the column to NULL with the type from cboDataType.
                ' Otherwise it drops the column.
                If cbPK.Checked = True And cbNotNull.Checked = True Then
                    Dim sql2 = txtpreview.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "DROP CONSTRAINT " + txthidetable.Text + "_" + sql2 + "_pk"
                ElseIf cbNotNull.Checked = True Then
                    Dim sql3 = txtpreview.Text
                    If cbNotNull.Checked = True Then
                        txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text & vbNewLine & "ALTER COLUMN " + sql3 + " " + cboDataType.Text + " NULL"
                    End If
                Else
                    Dim sql1 = txtpreview.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "DROP COLUMN " + sql1
                    txtpreview.Clear()
                End If
            ElseIf rbUpdate.Checked = True Then
                ' In update mode PK is tested first, so when both boxes are checked only the
                ' primary key constraint is added. The NOT NULL change needs a type in
                ' cboDataType, and the last branch sends the full preview as a MODIFY.
                If cbPK.Checked = True Then
                    Dim sql3 = txtcolumn.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "ADD CONSTRAINT " + txthidetable.Text + "_" + sql3 + "_pk PRIMARY KEY (" + sql3 + ")"
                    txtpreview.Clear()
                ElseIf cbNotNull.Checked = True Then
                    Dim sql3 = txtpreview.Text
                    If cbNotNull.Checked = True Then
                        txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text & vbNewLine & "ALTER COLUMN " + sql3 + " " + cboDataType.Text + " NOT NULL"
                    End If
                Else
                    Dim sql3 = txtpreview.Text
                    txtresult.Text = "ALTER TABLE " & txtcurrenttable.Text
                    txtresult.Text += vbNewLine & "MODIFY COLUMN " + sql3
                    txtpreview.Clear()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Puts the inputs back to their locked start state, but it leaves the radio buttons, the
    ''' checkbox ticks and the grid column visibility as they are.
    ''' </summary>
    Private Sub btnDiscard_Click(sender As Object, e As EventArgs) Handles btnDiscard.Click
        txtcolumn.Clear()
        cboDataType.Text = ""
        dgv1.Rows.Clear()
        txtresult.Text = ""
        txtlength.Text = ""
        txtpreview.Text = ""
        txtpreview.Enabled = False
        txtlength.Text = ""
        txtlength.Enabled = False
        txtcolumn.Enabled = False
        cboDataType.Enabled = False
        cbNotNull.Enabled = False
        cbPK.Enabled = False
        btnAdd1.Enabled = False
        btnAdd.Enabled = False
    End Sub
    Private Sub TreeView1_AfterSelect(sender As Object, e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Only remove and update act on an existing column; in add mode a new name is typed, so
        ' the selection is ignored. Selecting the root node copies the table name.
        If rbRemove.Checked = True Or rbUpdate.Checked = True Then
            txtcolumn.Text = TreeView1.SelectedNode.Text
        End If
    End Sub
    ''' <summary>
    ''' CheckedChanged fires for both the button being checked and the one being unchecked, so this
    ''' reset runs on every mode switch. cbPK's tick is not cleared here.
    ''' </summary>
    Private Sub rbAdd_CheckedChanged(sender As Object, e As EventArgs) Handles rbAdd.CheckedChanged
        txtcolumn.Enabled = False
        cboDataType.Enabled = False
        cbNotNull.Enabled = False
        cbPK.Enabled = False
        btnAdd.Enabled = False
        btnAdd1.Enabled = False
        txtlength.Enabled = False
        txtcolumn.Text = ""
        cboDataType.Text = ""
        txtlength.Text = ""
        cbNotNull.Checked = False
    End Sub
    ''' <summary>
    ''' Same reset as for the add mode, so switching modes always forces a new btnSelect before
    ''' building.
    ''' </summary>
    Private Sub rbRemove_CheckedChanged(sender As Object, e As EventArgs) Handles rbRemove.CheckedChanged
        txtcolumn.Enabled = False
        cboDataType.Enabled = False
        cbNotNull.Enabled = False
        cbPK.Enabled = False
        btnAdd.Enabled = False
        btnAdd1.Enabled = False
        txtlength.Enabled = False
        txtcolumn.Text = ""
        txtlength.Text = ""
        cboDataType.Text = ""
        cbNotNull.Checked = False
    End Sub
    ''' <summary>
    ''' Same reset again; a half-built preview from another mode can't be carried into update
    ''' without going back through btnSelect and btnAdd.
    ''' </summary>
    Private Sub rbUpdate_CheckedChanged(sender As Object, e As EventArgs) Handles rbUpdate.CheckedChanged
        txtcolumn.Enabled = False
        cboDataType.Enabled = False
        cbNotNull.Enabled = False
        cbPK.Enabled = False
        btnAdd.Enabled = False
        btnAdd1.Enabled = False
        txtlength.Enabled = False
        txtcolumn.Text = ""
        txtlength.Text = ""
        cboDataType.Text = ""
        cbNotNull.Checked = False
    End Sub
    ''' <summary>
    ''' In remove mode, checking NOT NULL unlocks the type box because the NULL branch in btnAdd1
    ''' writes the type into the statement. Unchecking it does not lock the box again.
    ''' </summary>
    Private Sub cbNotNull_CheckedChanged(sender As Object, e As EventArgs) Handles cbNotNull.CheckedChanged
        If rbRemove.Checked = True Then
            If cbNotNull.Checked = True Then
                cboDataType.Enabled = True
            End If
        End If
    End Sub
End Class
