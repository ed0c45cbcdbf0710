' Provides the same Oracle query helpers as the SQL class, but as module functions that need no
' instance. Each opens a connection in a Using block, runs one query, and either feeds the rows to
' a form control or returns them. Most of them fill a DataSet table named "Customtable" and take
' its first table, so the data outlives the connection. Controls passed in are changed in place
' and handed back.
Imports System.Data.SqlClient
Imports Oracle.DataAccess.Client


Module SQLCNN


    ''' <summary>
    ''' Signs in with the Windows identity (Integrated Security=TRUE) and returns False without
    ''' touching the combo when st yields no rows.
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
                ' Unlike cnn_ini, the data source comes from cbo.Text and login uses the given
                ' user id and password.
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
    ''' <summary>
    ''' Returns the same grid it was given, bound through a BindingSource to the first table Fill
    ''' produced.
    ''' </summary>
    Public Function sql_dgv(ByVal cnnSt As String, ByVal st As String, ByVal dgv As DataGridView, ByVal bn As BindingNavigator) As DataGridView
        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            adapter.Fill(ds, "Customtable")
            cnn.Close()
            Dim dt As New DataTable
            dt.Locale = System.Globalization.CultureInfo.InvariantCulture
            dt = ds.Tables(0)
            dgv.DataSource = dt

            ' The navigator is given a BindingSource, and the grid is bound to it too, so that
            ' moving the navigator moves the grid.
            Dim bs As New BindingSource
            bs.DataSource = dt
            bn.BindingSource = bs
            dgv.DataSource = bs
            Return dgv
        End Using
    End Function
    ''' <summary>
    ''' The returned DataTable is disconnected, so it stays readable after the Using block closes
    ''' the connection.
    ''' </summary>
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
            ' This only assigns the table; which columns are plotted is left to the chart's series
            ' settings.
            chart.DataSource = dt
            cnn.Close()
            Return chart
        End Using
    End Function

    Public Function sql_datareader_tree(ByVal cnnSt As String, ByVal st As String, ByVal tree As TreeView) As TreeView

        Using cnn As New OracleConnection(cnnSt)
            cnn.Open()
            Dim adapter As New OracleDataAdapter(st, cnn)
            Dim ds As New DataSet
            adapter.Fill(ds, "Customtable")
            Dim dt As New DataTable

            dt = ds.Tables(0)
            For Each dr As DataRow In dt.Rows
                ' dr(0), the first column, becomes the node text. Nodes are appended after any
                ' already under that child, so repeated calls add the same names again.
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
            Dim count As Integer = Convert.ToInt32(cmd.ExecuteScalar())
            Dim ds As New DataSet
            ' Fill runs the same command again after ExecuteScalar, this time to load every row
            ' for the grid.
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

    ''' <summary>
    ''' Copies the ServerName, Version, Edition and LoggedUser columns of the first row into the
    ''' four ByRef strings and also returns the whole table. The query must return at least one row
    ''' with all four column names, or the lookups throw.
    ''' </summary>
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
            ' query, and needs a key or unique column in its result for the update and delete
            ' ones.
            Dim builder As OracleCommandBuilder = New OracleCommandBuilder(adapter)

            connection.Open()
            Dim dataSet As DataSet = New DataSet
            ' The filled table is stored under tableName, so callers read it back by that name
            ' rather than "Customtable".
            adapter.Fill(dataSet, tableName)

            ' Without the OracleCommandBuilder this line would fail.
            builder.GetUpdateCommand()
            adapter.Update(dataSet, tableName)
            Return dataSet

        End Using
    End Function
End Module
