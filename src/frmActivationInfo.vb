Public Class frmActivationInfo

End Class
