Public Class frmMsg
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmMsg_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        MinimizeBox = False
        MaximizeBox = False
        ControlBox = False
        txtlg.Visible = False
        Me.Text = "Update Version"
        ShowIcon = False
    End Sub

End Class
