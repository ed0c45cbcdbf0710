''' <summary>
''' Proxy through which the licence server is reached: My.Settings.Proxy_Bool_FTP (use it or not),
''' Proxy_FTP (the proxy) and ServerPort_Proxy (its port).
''' </summary>
Public Class frmProxy

    Private Sub frmProxy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cbUseProxy.Checked = My.Settings.Proxy_Bool_FTP
        If My.Settings.Proxy_FTP IsNot Nothing AndAlso My.Settings.Proxy_FTP.Address IsNot Nothing Then
            txtProxy.Text = My.Settings.Proxy_FTP.Address.Host
        End If
        txtPort.Text = My.Settings.ServerPort_Proxy
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            My.Settings.Proxy_Bool_FTP = cbUseProxy.Checked
            My.Settings.Proxy_FTP = If(txtProxy.Text = "", Nothing, New Net.WebProxy(txtProxy.Text, CInt(txtPort.Text)))
            My.Settings.ServerPort_Proxy = txtPort.Text
            My.Settings.Save()
            Me.Close()
        Catch ex As Exception
            MessageBox.Show("The proxy settings cannot be saved" & vbNewLine & "Cause : " & ex.Message, "Proxy Settings", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Class
