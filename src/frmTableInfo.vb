Imports Oracle.DataAccess.Client
Imports System.Security.Cryptography
Imports System.Text

Public Class frmTableInfo

    'Key Encrypt and Decrypt
    Private DES As New TripleDESCryptoServiceProvider 'Khai bao bien DES la TripleDES Encryptor
    Private MD5 As New MD5CryptoServiceProvider 'Khai bao bien MD5 la mot instance cua MD5
    Private con As OracleConnection
    Private adap As OracleDataAdapter

    'Function to generate hash key.
    Public Function MD5Hash(ByVal value As String) As Byte() 'Tra ket qua bang mang Byte MD5
        Return MD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(value))
    End Function
    'Function to get encrypted string. Function Encrypt nay dung de ma hoa mot chuoi, tra ve chuoi da ma hoa
    Public Function Encrypt(ByVal StringImput As String, ByVal Keys As String) As String

        DES.Key = MD5Hash(Keys) 'Khai bao khoa cua DES
        DES.Mode = CipherMode.ECB  'Khai bao che do cua DES Encryptor

        Dim Buffer As Byte() = ASCIIEncoding.ASCII.GetBytes(StringImput)
        'Tra ket qua la chuoi da ma hoa
        Return Convert.ToBase64String(DES.CreateEncryptor.TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
    'Function to get decrypted string.Function Decrypt nay dung de giai ma chuoi.Tra ve chuoi da giai ma.
    Public Function Decrypt(ByVal EncryptedString As String, ByVal Keys As String) As String

        DES.Key = MD5Hash(Keys) 'Khai bao khoa cua DES
        DES.Mode = CipherMode.ECB 'Khai bao che do cua DES
        'Doan code deu giong nhu o tren

        Dim buffer As Byte() = Convert.FromBase64String(EncryptedString)
        'Tra ket qua la chuoi da giai ma
        Return ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor.TransformFinalBlock(buffer, 0, buffer.Length))
    End Function

    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub frmTableInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txthidetable.Visible = False
        txthidecnn.Visible = False

        txthidetable.Text = My.Settings.str_tableName_ColInfo
        txthidecnn.Text = Decrypt(My.Settings.str_TableName_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
        Me.Text = "Columns of table " & "'" & txthidetable.Text & "'"

        Try
            'Columns Name Table
            con = New OracleConnection(txthidecnn.Text)
            Dim sqlselect As String
            sqlselect = "Select COLUMN_NAME, DATA_TYPE, DATA_LENGTH, NULLABLE from user_tab_columns Where TABLE_NAME = :tableName"
            con.Open()

            Dim ds As DataSet = New DataSet
            adap = New OracleDataAdapter(sqlselect, con)
            adap.SelectCommand.Parameters.Add(New OracleParameter("tableName", txthidetable.Text))
            adap.Fill(ds, "CustomTable")
            Dim dt As DataTable = ds.Tables(0)
            dgv1.DataSource = dt
            setrownumber(dgv1)
        Catch ex As Exception
            MsgBox("Error reading columns" & vbNewLine & "Cause : " & ex.Message, MsgBoxStyle.Exclamation, "Table info")
        Finally
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    Private Sub setrownumber(ByVal dgv As DataGridView)
        Dim k As New DataGridViewCellStyle
        k.BackColor = Color.Gainsboro
        k.Font = New Font("Verdana", 9, FontStyle.Bold)

        With dgv
            .ColumnHeadersDefaultCellStyle = k
            .AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .ColumnHeadersHeight = 30
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Raised
            .GridColor = Color.Black
            .CellBorderStyle = My.Settings.BorderCell_User
            .BackgroundColor = Color.WhiteSmoke
            .DefaultCellStyle.SelectionBackColor = Color.Orange
            .DefaultCellStyle.SelectionForeColor = Color.White
            Dim fontSizefloat_Nor_Grid As Single = Convert.ToSingle(My.Settings.Str_Value_Zoom)
            .DefaultCellStyle.Font = New Font(My.Settings.Font_User, fontSizefloat_Nor_Grid, My.Settings.FontStyle_User)
            .DefaultCellStyle.ForeColor = My.Settings.FontColor_User
            .RowsDefaultCellStyle.BackColor = My.Settings.Frm_Color_Row
            .AlternatingRowsDefaultCellStyle.BackColor = My.Settings.Frm_Color_Row1
        End With

        For Each row As DataGridViewRow In dgv.Rows
            row.HeaderCell.Value = (row.Index + 1).ToString
            row.HeaderCell.ToolTipText = (row.Index + 1).ToString
        Next row
    End Sub


End Class
