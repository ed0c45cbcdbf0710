' Runs Oracle queries and either loads the results into Windows Forms controls or returns them.
' Each method opens its own OracleConnection in a Using block and runs the given query string
' once, or twice in sql_scalar. The rows go to a ComboBox, DataGridView, Chart, TreeView, ByRef
' strings, DataTable or DataSet. No state is kept between calls, so the methods can be called in
' any order on one instance.
Imports System.Data.SqlClient
Imports Oracle.DataAccess.Client
Public Class SQL
    ''' <summary>
    ''' Connects to data source sv with the caller's Windows identity and appends the first column
    ''' of each row to cbo.Items. The list is not cleared first, so two calls with a three-row query
    ''' leave six items. Returns True when at least one row came back and False otherwise; the Using
    ''' block disposes the connection on either return.
    ''' </summary>
    Public Function cnn_ini(ByVal sv As String, ByVal st As String, ByVal cbo As ComboBox) As Boolean
        Using cnn As New OracleConnection
            cnn.ConnectionString = "Data source= " & sv & "; Integrated Security=TRUE"
            cnn.Open()
            Dim cmd As New OracleCommand(st, cnn)
            Dim reader As OracleDataReader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    cbo.Items.Add(reader(0))
                End While
                Return True
            Else
                Return False
            End If
        End Using
    End Function
    Public Function cnn_ini_sql(ByVal sv As String, ByVal st As String, ByVal user As String, ByVal pw As String, ByVal cbo As ComboBox) As Boolean
        Using cnn As New OracleConnection
            With cnn
                ' The data source is read from cbo.Text, the combo's current text, and login uses
                ' the given user id and password; the rows are then appended to that same combo.
                .ConnectionString = "Data source= " & cbo.Text & "; user id= " & user & "; password= " & pw & "; Integrated Security=FALSE"
            End With
            cnn.Open()
            Dim cmd As New OracleCommand(st, cnn)
            Dim reader As OracleDataReader = cmd.ExecuteReader()
            If reader.HasRows Then
                While reader.Read()
                    cbo.Items.Add(reader(0))
                End While
                reader.Close()
                Return True
            Else
                Return False
            End If
        End Using
    End Function
    Public Function sql_dgv(ByVal cnnSt As String, ByVal st As String, ByVal dgv As DataGridView, ByVal bn As BindingNavigator) As DataGridView
        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            ' Fill puts the result into a table named "Customtable" in an empty DataSet, so that
            ' table is Tables(0).
            adapter.Fill(ds, "Customtable")
            cnn.Close()
            Dim dt As New DataTable
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture
            dt = ds.Tables(0)
            dgv.DataSource = dt

            ' The grid is bound to the navigator's BindingSource, so the navigator moves the grid's
            ' current row.
            Dim bs As New BindingSource
            bs.DataSource = dt
            bn.BindingSource = bs
            dgv.DataSource = bs
            Return dgv
        End Using
    End Function
    Public Function sql_dt(ByVal cnnSt As String, ByVal st As String) As DataTable

        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            adapter.Fill(ds, "Customtable")
            Dim dt As New DataTable
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture

            dt = ds.Tables(0)
            Return dt
        End Using

    End Function

    Public Function sql_chart(ByVal cnnSt As String, ByVal st As String, ByVal chart As DataVisualization.Charting.Chart) As DataVisualization.Charting.Chart
        Using cnn As New OracleConnection(cnnSt)

            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            cnn.Open()
            adapter.Fill(ds, "Customtable")
            Dim dt As New DataTable
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture
            dt = ds.Tables(0)
            chart.DataSource = dt
            cnn.Close()
            Return chart
        End Using
    End Function

    ''' <summary>
    ''' Adds the first column of each row as a child of the first child of the tree's first root
    ''' node, after any children already there. The tree must already hold that root and child, or
    ''' the indexing throws ArgumentOutOfRangeException.
    ''' </summary>
    Public Function sql_datareader_tree(ByVal cnnSt As String, ByVal st As String, ByVal tree As TreeView) As TreeView

        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            adapter.Fill(ds, "Customtable")
            Dim dt As New DataTable

            dt = ds.Tables(0)
            For Each dr As DataRow In dt.Rows
                tree.Nodes(0).Nodes(0).Nodes.Add(dr(0))
            Next
            cnn.Close()
        End Using
        Return tree
    End Function

    Public Function sql_scalar(ByVal cnnSt As String, ByVal st As String, ByVal dgv As DataGridView, ByVal bn As BindingNavigator) As DataGridView
        Using cnn As New OracleConnection(cnnSt)
            Dim cmd As New OracleCommand(st, cnn)
            Dim adapter As New OracleDataAdapter(cmd)
            cnn.Open()
            ' ExecuteScalar returns only the first column of the first row, converted to Integer.
            ' A value of 12 gives 12, and a query with no rows returns Nothing, which converts to
            ' 0. A non-numeric value throws here, before the grid is touched.
            Dim count As Integer = Convert.ToInt32(cmd.ExecuteScalar())
            Dim ds As New DataSet
            ' Fill executes the same command a second time to load the full result set for the
            ' grid.
            adapter.Fill(ds, "Customtable")
            cmd.Dispose()
            cnn.Close()
            Dim dt As DataTable = ds.Tables(0)
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture
            dgv.DataSource = dt

            Dim bs As New BindingSource
            bs.DataSource = dt
            bn.BindingSource = bs
            dgv.DataSource = bs
            cnn.Close()
            Return dgv
        End Using
    End Function

    Public Function sql_server_settings(ByVal cnnSt As String, ByVal st As String, ByRef txtsv As String, ByRef txtversion As String, ByRef txtuser As String, ByRef txtedition As String) As DataTable
        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            adapter.Fill(ds, "Customtable")
            Dim dt As New DataTable
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture

            dt = ds.Tables(0)
            txtsv = ds.Tables(0).Rows(0)("ServerName")
            txtversion = ds.Tables(0).Rows(0)("Version")
            txtedition = ds.Tables(0).Rows(0)("Edition")
            txtuser = ds.Tables(0).Rows(0)("LoggedUser")
            Return dt
        End Using
    End Function
    Public Function sql_update(ByVal connectionString As String, ByVal queryString As String, ByVal tableName As String) As DataSet
        Using connection As New OracleConnection(connectionString)

            Dim adapter As New OracleDataAdapter
            adapter.SelectCommand = New OracleCommand(queryString, connection)

            ' The command builder derives insert, update and delete commands from the select
            ' query; it needs a primary key or unique column in that result to build the update
            ' and delete ones.
            Dim builder As OracleCommandBuilder = New OracleCommandBuilder(adapter)

            connection.Open()
            Dim dataSet As DataSet = New DataSet
            adapter.Fill(dataSet, tableName)

            ' Without the OracleCommandBuilder this line would fail.
            builder.GetUpdateCommand()
            adapter.Update(dataSet, tableName)
            Return dataSet

        End Using
    End Function
End Class
