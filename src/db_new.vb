Imports Oracle.DataAccess.Client
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.ComponentModel

Public Class db_new
    Dim adap As OracleDataAdapter
    Dim con As OracleConnection
    Dim ds As DataSet
    Dim cmd As OracleCommand
    ''' <summary>
    ''' Shared by Encrypt and Decrypt, which each set Key and Mode again before use, so a call never
    ''' depends on an earlier one.
    ''' </summary>
    Dim DES As New TripleDESCryptoServiceProvider
    Dim MD5 As New MD5CryptoServiceProvider


    ' ====================== Generating MD5 keys and Encrypt - Decrypt function syntax ======================
    Function MD5Hash(ByVal value As String) As Byte()
        ' ASCII encoding turns non-ASCII characters into '?', so such passphrases can hash alike;
        ' the 16-byte digest serves as a TripleDES key.
        Return MD5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    Public Function Encrypt(ByVal StringImput As String, ByVal Keys As String) As String

        DES.Key = MD5Hash(Keys)
        DES.Mode = CipherMode.ECB
        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(StringImput)
        ' With the provider's default padding the ciphertext is a whole number of 8-byte blocks,
        ' e.g. a 5-character input gives 8 bytes and 12 Base64 characters.
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    Public Function Decrypt(ByVal EncryptedString As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = CipherMode.ECB
        ' Text that is not valid Base64 throws here, and a key other than the one used by Encrypt
        ' usually fails when the padding is removed.
        Dim Buffer As Byte() = Convert.FromBase64String(EncryptedString)
        Return ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
    ' ======================================================================================================

    Private Sub Esc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub load_login_settings()
        ' The stored connection string is decrypted into a hidden textbox, and every database
        ' handler on this form connects with that text.
        txtcnn.Text = Decrypt(My.Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
        txthidesv.Text = My.Settings.NoLogin_Server
    End Sub

    Private Sub MyForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        hp1.HelpNamespace = Application.StartupPath & "\dochelp.chm"
        Help.ShowHelp(Me, hp1.HelpNamespace, HelpNavigator.TopicId, "5")
    End Sub

    Private Sub db_new_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.Frm_Color
        Try
            txthidesv.Visible = False
            txtcnn.Visible = False
            Me.Size = New Size(Me.Width, Me.Height)
            ' Settings must be loaded before the refresh below, because it reads both hidden
            ' textboxes; any error during load is swallowed.
            load_login_settings()
            txtsvshow.Text = txthidesv.Text
            rbPermanent.Checked = True
            btnRefresh.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If txtdatabase.Text <> "" AndAlso txtIntoDatabase.Text <> "" Then
                ' The name is joined into the SQL without quotes, so it must start with a letter
                ' and hold only letters, digits, _, $ or #: "TS_1" passes, "1TS" is rejected.
                If Not Regex.IsMatch(txtdatabase.Text, "^[A-Za-z][A-Za-z0-9_$#]*$") Then
                    MsgBox("Error adding tablespace" & vbNewLine & "Cause :Invalid tablespace name", MsgBoxStyle.Exclamation, "Create tablespace info")
                    Exit Sub
                End If
                Cursor = Cursors.WaitCursor
                Dim sql As String
                ' The file path sits inside a quoted SQL literal, so each single quote is doubled,
                ' e.g. O'Neil.dat becomes O''Neil.dat.
                Dim datafile As String = txtIntoDatabase.Text.Replace("'", "''")

                con = New OracleConnection(txtcnn.Text)
                cmd = con.CreateCommand

                ' If neither option is checked, nothing is run and the connection is never opened;
                ' the form's load event checks the permanent option.
                If rbPermanent.Checked = True Then
                    sql = "CREATE TABLESPACE " + txtdatabase.Text + " DATAFILE '" + datafile + "' SIZE 20M ONLINE"
                    con.Open()
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                    MsgBox("New permanent tablespace '" + txtdatabase.Text + "' was added with 20M size", MsgBoxStyle.Information, "New tablespace info")
                    con.Close()
                    txtdatabase.Clear()
                    ' The refresh opens its own connection and assigns it to the shared con field,
                    ' so the list shows the new tablespace.
                    btnRefresh.PerformClick()
                ElseIf rbTemporary.Checked = True Then
                    sql = "CREATE TEMPORARY TABLESPACE " + txtdatabase.Text + " TEMPFILE '" + datafile + "' SIZE 5M AUTOEXTEND ON"
                    con.Open()
                    cmd.CommandText = sql
                    cmd.ExecuteNonQuery()
                    MsgBox("New temporary tablespace '" + txtdatabase.Text + "' was added with 5M autoextend on", MsgBoxStyle.Information, "New tablespace info")
                    con.Close()
                    txtdatabase.Clear()
                    btnRefresh.PerformClick()
                End If
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' On failure the connection is closed if one was created, and the name box is cleared
            ' as it is after a success.
            If con IsNot Nothing Then con.Close()
            MsgBox("Error adding tablespace" & vbNewLine & "Cause :" & ex.Message, MsgBoxStyle.Exclamation, "Create tablespace info")
            txtdatabase.Clear()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            con = New OracleConnection(txtcnn.Text)
            Dim sql As String = "SELECT TABLESPACE_NAME FROM USER_TABLESPACES"
            con.Open()
            ' This local command shadows the class-level cmd field.
            Dim cmd As New OracleCommand(sql, con)
            Dim drTablespacename As OracleDataReader
            drTablespacename = cmd.ExecuteReader
            TreeView1.ImageList = imglist
            TreeView1.ImageIndex = 2
            TreeView1.SelectedImageIndex = 3
            ' Add treeview node to current window form
            Me.Controls.Add(TreeView1)
            ' Clearing first keeps repeated refreshes from stacking duplicate nodes.
            TreeView1.Nodes.Clear()

            ' One root node, labelled with the server name from settings, holds a child for each
            ' tablespace row.
            Dim midnode As New TreeNode(txthidesv.Text)
            midnode.ImageIndex = 1
            midnode.SelectedImageIndex = 1
            TreeView1.Nodes.Add(midnode)
            While drTablespacename.Read
                ' Nodes(0) is the root added just above; the first column is the tablespace name.
                TreeView1.Nodes(0).Nodes.Add(New TreeNode(CStr(drTablespacename(0))))
            End While

            con.Close()

            ' Styling runs after the reader is done and marks every child node the same way.
            For Each tn As TreeNode In TreeView1.Nodes(0).Nodes
                tn.ForeColor = Color.DarkBlue
                tn.Tag = "Select databse"
            Next

        Catch ex As Exception
            If con IsNot Nothing Then con.Close()
            MsgBox("Error listing tablespaces" & vbNewLine & "Cause :" & ex.Message, MsgBoxStyle.Exclamation, "Create tablespace info")
        End Try
    End Sub

    Private Sub txtdatabase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtdatabase.TextChanged
        ' The data file name follows the tablespace name, e.g. "USERS2" gives "USERS2.dat"; any
        ' later edit of the name overwrites a hand-typed file name.
        txtIntoDatabase.Text = txtdatabase.Text
        txtIntoDatabase.Text += ".dat"
    End Sub


End Class
