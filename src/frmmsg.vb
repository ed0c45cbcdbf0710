''' <summary>
''' A fixed dialog titled "Update Version" with no window buttons; on load it hides txtlg, passes it
''' to Language_es.main, and when it reads "es" calls Language_es.frmMsg_es with the labels.
''' </summary>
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
        Language_es.main(txtlg)
        If txtlg.Text.Trim() = "es" Then
            Language_es.frmMsg_es(Me, Label1, Label2)
        End If
    End Sub

End Class
