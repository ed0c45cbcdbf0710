''' <summary>
''' Holds summary figures for a set of rows (sum, maximum, minimum, average, row count and a current
''' cell value). Each is kept and returned as a string exactly as assigned, with no parsing,
''' validation or conversion, so callers must format numbers before setting them and parse them
''' after getting them.
''' </summary>
Public Class ResumeData
    Private _sum As String
    Private _max As String
    Private _min As String
    Private _avg As String
    ''' <summary>
    ''' RowCount is text like the other figures, so a count of 12 is stored as "12" and needs
    ''' conversion before any arithmetic.
    ''' </summary>
    Private _count As String
    Private _currentCell As String

    Public Property Sum() As String
        Get
            Return _sum
        End Get
        Set(value As String)
            _sum = value
        End Set
    End Property
    Public Property MaxValue() As String
        Get
            Return _max
        End Get
        Set(value As String)
            _max = value
        End Set
    End Property
    Public Property MinValue() As String
        Get
            Return _min
        End Get
        Set(value As String)
            _min = value
        End Set
    End Property
    Public Property Average() As String
        Get
            Return _avg
        End Get
        Set(value As String)
            _avg = value
        End Set
    End Property
    Public Property RowCount() As String
        Get
            Return _count
        End Get
        Set(value As String)
            _count = value
        End Set
    End Property
    Public Property CellValue() As String
        Get
            Return _currentCell
        End Get
        Set(value As String)
            _currentCell = value
        End Set
    End Property

End Class
