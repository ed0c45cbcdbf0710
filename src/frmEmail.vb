''' <summary>The contact address that frmvalidate's activation error names, in frmActivationInfo's frame.</summary>
Public Class frmEmail
    Inherits frmActivationInfo

    Public Sub New()
        Text = "Activation Issue"
        lblInfo.Text = "If you had an issue when activating the product, please contact us at:" & vbNewLine & vbNewLine & "sales@vendor.example"
    End Sub
End Class
