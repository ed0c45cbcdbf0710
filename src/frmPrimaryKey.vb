Imports Oracle.DataAccess.Client
Imports System.Text
Imports System.Security
Imports System.Security.Cryptography
Public Class frmPrimaryKey

    ''' <summary>
    ''' st holds the SQL script built by the click handler, with statements separated by semicolons
    ''' so the connection block can split it and run them one at a time.
    ''' </summary>
    Dim st As String
    Dim dt As DataTable

    ''' <summary>
    ''' DES and MD5 are shared by Encrypt and Decrypt; each call sets the key and mode again before
    ''' creating a transform.
    ''' </summary>
    Dim DES As New System.Security.Cryptography.TripleDESCryptoServiceProvider
    Dim MD5 As New System.Security.Cryptography.MD5CryptoServiceProvider


    ''' <summary>
    ''' MD5 gives 16 bytes, a valid two-key TripleDES key length; ASCII encoding turns any non-ASCII
    ''' character into '?', so such keys hash alike.
    ''' </summary>
    Public Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    ''' <summary>
    ''' Returns Base64 ciphertext that Decrypt turns back into text when given the same key string.
    ''' </summary>
    Public Function Encrypt(ByVal StringImput As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = Security.Cryptography.CipherMode.ECB
        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(StringImput)
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    ''' <summary>
    ''' Used below to recover the connection string stored in settings before connecting.
    ''' </summary>
    Public Function Decrypt(ByVal EncryptedString As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = Security.Cryptography.CipherMode.ECB
        Dim Buffer As Byte() = Convert.FromBase64String(EncryptedString)
        Return ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    Private Sub btnAddPrimaryKey_Click(sender As System.Object, e As System.EventArgs) Handles btnAddPrimaryKey.Click
        Try
            ' Leaves silently when the input for the selected mode is empty.
            If rb2.Checked AndAlso txtColName.Text = "" Then Exit Sub
            If rb1.Checked AndAlso cboColumn.Text = "" Then Exit Sub
            Dim column As String = If(rb1.Checked, cboColumn.Text, txtColName.Text)
            ' Requires a leading letter followed by letters, digits, _, $ or #: "ID_1" passes,
            ' while "1ID" or "A B" throws and the Catch shows the message.
            If Not System.Text.RegularExpressions.Regex.IsMatch(column, "^[A-Za-z][A-Za-z0-9_$#]*$") Then Throw New ArgumentException("Invalid column name '" & column & "'")
            If rb1.Checked = True Then
                ' The constraint is named after the table plus "_pk", so table EMP gives EMP_pk.
                st = "ALTER TABLE " & frmSelectionPanel.txttableshow.Text & " ADD CONSTRAINT " & frmSelectionPanel.txttableshow.Text & "_pk PRIMARY KEY (" & cboColumn.Text & ");"
            ElseIf rb2.Checked = True Then
                ' Three statements: add an INT column, fill it with rownum (1, 2, 3…) so each row
                ' gets a distinct value, then make it the key.
                st = "ALTER TABLE " & frmSelectionPanel.txttableshow.Text & " ADD " & txtColName.Text & " INT;" & ControlChars.NewLine & " UPDATE  " & frmSelectionPanel.txttableshow.Text & " SET " & txtColName.Text & " = rownum; " & ControlChars.NewLine & " ALTER TABLE " & frmSelectionPanel.txttableshow.Text & " ADD CONSTRAINT " & frmSelectionPanel.txttableshow.Text & "_pk PRIMARY KEY (" & txtColName.Text & ");"
            Else
                Exit Sub
            End If
            Using connect As New OracleConnection(Decrypt(My.Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER"))
                Dim command As OracleCommand = connect.CreateCommand
                connect.Open()
                ' Each statement is sent without its semicolon, and the empty piece after the last
                ' semicolon is skipped; if a later statement fails, earlier DDL has already
                ' committed in Oracle.
                For Each part As String In st.Split(";"c)
                    If part.Trim <> "" Then
                        command.CommandText = part
                        command.ExecuteNonQuery()
                    End If
                Next
                connect.Close()
            End Using

            Dim resultado As DialogResult
            ' Yes discards pending edits, then reloads the table through the selection panel's own
            ' controls.
            resultado = MessageBox.Show("Column as primary key was added" & ControlChars.NewLine & ControlChars.NewLine & "Do you want to proceed to reload the table?", "Reload Table", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If resultado = DialogResult.Yes Then
                frmSelectionPanel.tsmiDiscardAll.PerformClick()
                frmSelectionPanel.btnReload.PerformClick()
            End If
            btnAddPrimaryKey.Enabled = False
            cboColumn.Enabled = False
            txtColName.Enabled = False
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmPrimaryKey_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        rb1.Checked = True
        ' The combo is filled from the column names of the DataTable kept in settings.
        dt = My.Settings.DataTable_value

        For Each col As DataColumn In dt.Columns
            cboColumn.Items.Add(col.ColumnName)
        Next
    End Sub

    Private Sub rb1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb1.CheckedChanged
        cboColumn.Visible = True
        txtColName.Visible = False
    End Sub

    Private Sub rb2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rb2.CheckedChanged
        cboColumn.Visible = False
        txtColName.Visible = True
    End Sub
End Class
