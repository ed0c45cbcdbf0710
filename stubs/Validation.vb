' Stand-in for the client of the vendor's licence server (an FTP server reached through the proxy
' settings). That server is not rebuilt: every call here refuses, so no activation ever succeeds and no
' grace period is ever recorded; the 30-day trial runs as frmvalidate computes it.
Module Validation

    ''' <summary>Whether the server has recorded that this computer's grace period is over: never.</summary>
    Public Function GracePeriod_PC(pc As String, name As String) As Boolean
        Return False
    End Function

    Public Function delete_local(x As Object) As Boolean
        Return False
    End Function

    Public Function file_local(count As Integer, key As String) As Boolean
        Return False
    End Function

    Public Function DetectDirectory(key As String) As Boolean
        Return False
    End Function

    Public Function CreateDirectory(key As String) As Boolean
        Return False
    End Function

    Public Function CreateFile(count As Integer, key As String) As Boolean
        Return False
    End Function

    Public Function DetectPCName(count As Integer, key As String, pc As String) As Boolean
        Return False
    End Function

    Public Function CountLActivationServer(count As Integer, key As String, total As Integer, key2 As String, pc As String) As Boolean
        Return False
    End Function

    Public Function file_local_Grace(name As String) As Boolean
        Return False
    End Function

    Public Function AppendDataFTP_Grace(name As String) As Boolean
        Return False
    End Function
End Module
