Imports Oracle.DataAccess.Client
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Form that lists the tables of the connected Oracle schema in a tree and drops the one the user
''' picks after a confirmation; loading reads the saved settings and fills the tree, and each
''' successful drop refills it so the tree stays current.
''' </summary>
Public Class table_delete

    Dim adap As OracleDataAdapter
    Dim con As OracleConnection

    Dim ds As DataSet
    Dim cmd As OracleCommand

    ''' <summary>
    ''' Shared by Encrypt and Decrypt, and each of them sets Key and Mode again before use, so
    ''' neither depends on what the other left behind.
    ''' </summary>
    Private DES As New TripleDESCryptoServiceProvider 'Khai báo sử dụng thuật toán 3DES.
    Private MD5 As New MD5CryptoServiceProvider

    ''' <summary>
    ''' The 16-byte MD5 digest of the text's ASCII bytes serves as the 3DES key; characters outside
    ''' ASCII all encode as '?', so key texts that differ only in such characters give the same key.
    ''' </summary>
    Public Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    Public Function Encrypt(StringImput As String, Keys As String) As String 'Hàm mã hoá.
        DES.Key = MD5Hash(Keys)
        DES.Mode = CipherMode.ECB
        ' The input is ASCII-encoded, so only ASCII text comes back unchanged from Decrypt.
        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(StringImput)
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    ''' <summary>
    ''' Reverses Encrypt only when given the same key text, because the key is rebuilt from its MD5;
    ''' bad Base64 or a wrong key makes FromBase64String or TransformFinalBlock throw.
    ''' </summary>
    Public Function Decrypt(EncryptedString As String, Keys As String) As String 'Hàm giải mã.
        DES.Key = MD5Hash(Keys)
        DES.Mode = CipherMode.ECB
        Dim Buffer As Byte() = Convert.FromBase64String(EncryptedString)
        Return ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            ' A new connection is built from the decrypted connection string on every refresh, and
            ' it is kept in the field so the catch block can close it.
            con = New OracleConnection(txtcnn.Text)
            Dim cmd As OracleCommand


            ' USER_TABLES lists only the tables owned by the connected user.
            Dim Sql As String = "SELECT TABLE_NAME FROM USER_TABLES"
            con.Open()
            cmd = New OracleCommand(Sql, con)
            Dim dr = cmd.ExecuteReader
            TreeView1.ImageList = imglist
            TreeView1.ImageIndex = 1
            TreeView1.SelectedImageIndex = 2
            Me.Controls.Add(TreeView1)
            TreeView1.Nodes.Clear()

            Dim tn As TreeNode
            ' The single root node carries the database name from settings; all table nodes hang
            ' under Nodes(0), which the search relies on.
            tn = New TreeNode(txthidedatabase.Text)
            tn.ImageIndex = 0
            tn.SelectedImageIndex = 0
            TreeView1.Nodes.Add(tn)

            'Load bang

            While dr.Read
                ' dr(0) is the TABLE_NAME column, and each row adds one child node in the order
                ' the rows are read.
                TreeView1.Nodes(0).Nodes.Add(New TreeNode(dr(0)))
            End While
            con.Close()
            TreeView1.Nodes(0).ForeColor = Color.Chocolate


            ' tn is reused here to walk the table nodes only, not the root.
            For Each tn In TreeView1.Nodes(0).Nodes
                tn.ForeColor = Color.Black
                tn.Tag = "Select table"
            Next
        Catch ex As Exception
            ' con can still be Nothing if building the connection threw on the first refresh.
            If con IsNot Nothing Then con.Close()
            MsgBox("Error listing tables" + vbCrLf + "Cause : " + ex.Message, MsgBoxStyle.Information, "Delete table info")
        End Try
      
    End Sub

    Private Sub Esc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub load_login_settings()
        ' Only the connection string is stored encrypted, and it must be decrypted with the same
        ' key text used to encrypt it; the other three settings are read as plain text.
        txtcnn.Text = Decrypt(My.Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
        txthidetable.Text = My.Settings.Login_Table_Cnn
        txthidedatabase.Text = My.Settings.NoLogin_Database
        txthidesv.Text = My.Settings.NoLogin_Server
    End Sub

    Private Sub MyForm_HelpButtonClicked(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.HelpButtonClicked
        hp1.HelpNamespace = Application.StartupPath & "\dochelp.chm"
        Help.ShowHelp(Me, hp1.HelpNamespace, HelpNavigator.TopicId, "6")
    End Sub

    Private Sub table_delete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.Frm_Color
        Try
            txthidesv.Visible = False
            txtcnn.Visible = False
            txthidedatabase.Visible = False
            txthidetable.Visible = False
            Me.Size = New Size(Me.Width, Me.Height)
            load_login_settings()
            txtservershow.Text = txthidesv.Text
            txtdbshow.Text = txthidedatabase.Text
            ' PerformClick fills the tree when the form opens; refresh errors are reported inside
            ' btnRefresh_Click, so the empty catch here only hides failures from the settings or
            ' decryption, which skip the refresh.
            btnRefresh.PerformClick()
            btnClearSearch.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            If txttable.Text <> "" Then
                Dim result As DialogResult = MessageBox.Show("Do you want to delete table '" + txttable.Text + "'?", "Delete table", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If result = DialogResult.Yes Then

                    Dim query As String

                    con = New OracleConnection(txtcnn.Text)
                    cmd = con.CreateCommand
                    ' Names that start with a letter and hold only letters, digits, _, $ and # go
                    ' unquoted, so Oracle folds them to upper case; for example, emp drops EMP.
                    If Regex.IsMatch(txttable.Text, "^[A-Za-z][A-Za-z0-9_$#]*$") Then
                        query = "DROP TABLE " & txttable.Text
                    Else
                        ' Any other name is double-quoted with its inner quotes doubled, so Oracle
                        ' matches it exactly; for example, my"t becomes "my""t".
                        query = "DROP TABLE """ & txttable.Text.Replace("""", """""") & """"
                    End If

                    con.Open()
                    cmd.CommandText = query
                    cmd.ExecuteNonQuery()
                    MsgBox("Table ''" + txttable.Text + "'' was deleted", MsgBoxStyle.Information, "Delete table info")
                    txttable.Clear()
                    con.Close()
                    ' The refresh opens its own connection, so it runs after this one is closed
                    ' and removes the dropped table from the tree.
                    btnRefresh.PerformClick()
                End If
            End If

        Catch ex As Exception
            If con IsNot Nothing Then con.Close()
            MsgBox("Error deleting table" + vbCrLf + "Cause : " + ex.Message, MsgBoxStyle.Information, "Delete table info")
        End Try
        
    End Sub



    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' Selecting the root also copies its text, the database name, into the table box.
        txttable.Text = TreeView1.SelectedNode.Text
    End Sub

    Private Sub txtSearchTree_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSearchTree.TextChanged
        If txtSearchTree.TextLength > 0 Then
            If TreeView1.Nodes.Count > 0 Then
                ' The search runs only over the table nodes under the root, never the root itself.
                FindInTreeView(TreeView1.Nodes(0).Nodes, txtSearchTree.Text)
            End If
            btnClearSearch.Visible = True
            btnSearchTree.Visible = False
        ElseIf txtSearchTree.TextLength = 0 Then
            btnClearSearch.Visible = False
            btnSearchTree.Visible = True
        End If
    End Sub

    Private Sub FindInTreeView(ByVal tncoll As TreeNodeCollection, ByVal strNode As String)
        Try
            For Each tn As TreeNode In tncoll
                ' A case-insensitive prefix match; each match is highlighted and selected in turn,
                ' so the last match in tree order stays selected and AfterSelect copies it into
                ' txttable.
                If tn.Text.ToLower.StartsWith(strNode.ToLower) Then
                    tn.ForeColor = Color.Black
                    tn.BackColor = Color.Yellow
                    tn.TreeView.SelectedNode = tn
                Else
                    tn.ForeColor = Color.Black
                    tn.BackColor = Color.WhiteSmoke
                End If
                FindInTreeView(tn.Nodes, strNode)
            Next
        Catch ex As Exception

        End Try
       
    End Sub

    Private Sub btnClearSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearSearch.Click
        ' Clearing the text raises TextChanged with length 0, which swaps the two buttons back;
        ' the highlights from the last search stay.
        txtSearchTree.Clear()
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
