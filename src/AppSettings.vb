''' <summary>
''' Holds seven string settings, each exposed as a read-write property that stores and returns its
''' value unchanged, with no validation or defaults.
''' </summary>
Public Class AppSettings
    ''' <summary>
    ''' All seven fields start as Nothing, so reading a property before its setter runs returns
    ''' Nothing rather than an empty string.
    ''' </summary>
    Private _servername As String,
            _databasename As String,
            _tablename As String,
            _username As String,
            _appversion As String,
            _pcname As String,
            _edition As String

    Public Property Edition As String
        Get
            Return _edition
        End Get
        Set(value As String)
            _edition = value
        End Set
    End Property
    ''' <summary>
    ''' Server, Database and Table are stored independently; setting one never changes or checks the
    ''' others.
    ''' </summary>
    Public Property Server As String
        Get
            Return _servername
        End Get
        Set(value As String)
            _servername = value
        End Set
    End Property
    Public Property Database As String
        Get
            Return _databasename
        End Get
        Set(value As String)
            _databasename = value
        End Set
    End Property
    Public Property Table As String
        Get
            Return _tablename
        End Get
        Set(value As String)
            _tablename = value
        End Set
    End Property
    ''' <summary>
    ''' Version, User and Computer use _appversion, _username and _pcname, so code inside the class
    ''' that reads the fields directly must use those names.
    ''' </summary>
    Public Property Version As String
        Get
            Return _appversion
        End Get
        Set(value As String)
            _appversion = value
        End Set
    End Property
    Public Property User As String
        Get
            Return _username
        End Get
        Set(value As String)
            _username = value
        End Set
    End Property
    Public Property Computer As String
        Get
            Return _pcname
        End Get
        Set(value As String)
            _pcname = value
        End Set
    End Property
End Class
