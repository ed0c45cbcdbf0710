Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Sign-in as Windows user or SQL user. Lists the tablespaces through SQL.cnn_ini / cnn_ini_sql and, on
''' accept, keeps the session in My.Settings with the connection string 3DES-encrypted.
''' </summary>
Public Class frmlogin

    Private DES As New TripleDESCryptoServiceProvider
    Private MD5 As New MD5CryptoServiceProvider

    Public Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    Public Function Encrypt(ByVal StringImput As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = CipherMode.ECB
        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(StringImput)
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    Private Sub frmlogin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtlg.Visible = False
        Language_es.main(txtlg)
        If txtlg.Text.Trim() = "es" Then
            Language_es.frmlogin_es(Me, ch1, ch2, lbldb, lblsv, lbluser, lblpw, lbladb, lblcdb, lblfor, btnVa, btndb, btnBack)
        End If
    End Sub

    Private Sub ch1_CheckedChanged(sender As Object, e As EventArgs) Handles ch1.CheckedChanged
        ch2.Checked = Not ch1.Checked
        txtUser.Enabled = ch2.Checked
        txtPassword.Enabled = ch2.Checked
    End Sub

    Private Sub ch2_CheckedChanged(sender As Object, e As EventArgs) Handles ch2.CheckedChanged
        ch1.Checked = Not ch2.Checked
    End Sub

    ''' <summary>The Oracle connection string, as SQL.cnn_ini and cnn_ini_sql build it.</summary>
    Private Function connection_string() As String
        If ch1.Checked Then
            Return "Data source= " & cboServer.Text & "; Integrated Security=TRUE"
        End If
        Return "Data source= " & cboServer.Text & "; user id= " & txtUser.Text & "; password= " & txtPassword.Text & "; Integrated Security=FALSE"
    End Function

    ''' <summary>Signs in and lists the tablespaces; a refusal is shown and False returned.</summary>
    Private Function list_tablespaces() As Boolean
        Dim st As String = "SELECT TABLESPACE_NAME FROM USER_TABLESPACES"
        Dim chosen As String = cboDatabase.Text
        Dim sql As New SQL
        Try
            cboDatabase.Items.Clear()
            If ch1.Checked Then
                SQL.cnn_ini(cboServer.Text, st, cboDatabase)
            Else
                ' cnn_ini_sql reads the data source from the combo box it fills.
                cboDatabase.Text = cboServer.Text
                SQL.cnn_ini_sql(cboServer.Text, st, txtUser.Text, txtPassword.Text, cboDatabase)
            End If
            cboDatabase.SelectedIndex = Math.Max(0, cboDatabase.FindStringExact(chosen))
            Return True
        Catch ex As Exception
            cboDatabase.Text = chosen
            MsgBox("Cannot sign in" & vbNewLine & "Cause : " & ex.Message, MsgBoxStyle.Exclamation, "Connection")
            Return False
        End Try
    End Function

    Private Sub cboDatabase_DropDown(sender As Object, e As EventArgs) Handles cboDatabase.DropDown
        list_tablespaces()
    End Sub

    Private Sub save_session()
        My.Settings.Login_Main_Cnn = Encrypt(connection_string(), "ENCRYPTION_KEY_PLACEHOLDER")
        My.Settings.NoLogin_Server = cboServer.Text
        My.Settings.NoLogin_Database = cboDatabase.Text
        My.Settings.NoLogin_User = If(ch1.Checked, Environment.UserName, txtUser.Text)
        My.Settings.Save()
    End Sub

    Private Sub btndb_Click(sender As Object, e As EventArgs) Handles btndb.Click
        If Not list_tablespaces() Then Exit Sub
        save_session()
        db_new.ShowDialog(Me)
        list_tablespaces()
    End Sub

    Private Sub btnVa_Click(sender As Object, e As EventArgs) Handles btnVa.Click
        If Not list_tablespaces() Then Exit Sub
        save_session()
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        Close()
    End Sub
End Class
