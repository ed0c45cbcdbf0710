''' <summary>
''' Lazily creates one shared instance and keeps it for all later calls.
''' </summary>
Public Class Singleton

    Private Shared objSingleton As Singleton


    Public Shared Function getInstance(ByVal cbo As ComboBox) As Singleton
        ' Until the instance exists, an index outside 0–2, such as -1 with nothing selected,
        ' returns Nothing; once it exists, cbo is ignored.
        If objSingleton Is Nothing AndAlso cbo.SelectedIndex = 0 Then
            objSingleton = New Singleton
        ElseIf objSingleton Is Nothing AndAlso cbo.SelectedIndex = 1 Then
            objSingleton = New Singleton
        ElseIf objSingleton Is Nothing AndAlso cbo.SelectedIndex = 2 Then
            objSingleton = New Singleton
        End If
        Return objSingleton
    End Function


End Class
