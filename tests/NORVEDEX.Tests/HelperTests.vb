Imports System.Windows.Forms.DataVisualization.Charting
Imports NORVEDEX

''' <summary>The public helpers of class SQL and module SQLCNN, Language_es and Singleton, called directly.</summary>
Public Class HelperTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test here starts from a HELPED table
    ''' that holds exactly the rows 1 'one' and 2 'two'.
    ''' </summary>
    Public Sub New()
        Drop("HELPED")
        Exec("CREATE TABLE HELPED (ID NUMBER(10) PRIMARY KEY, NAME VARCHAR2(20))",
             "INSERT INTO HELPED VALUES (1, 'one')",
             "INSERT INTO HELPED VALUES (2, 'two')")
    End Sub

    ''' <summary>
    ''' The query returns one row whose column names are the ones sql_server_settings is checked
    ''' against. ServerName and Edition are literals, so they can be compared exactly. USER() gives
    ''' the user, then '@' and a host, so the user is only checked with StartsWith.
    ''' </summary>
    Private Const ServerQuery As String = "SELECT 'localhost' AS ServerName, VERSION() AS Version, 'MariaDB' AS Edition, USER() AS LoggedUser FROM DUAL"

    ''' <summary>
    ''' Joins the NAME of every row with commas, so "one,two" checks both the values and their
    ''' order.
    ''' </summary>
    Private Function Names(table As DataTable) As String
        Return String.Join(",", table.Rows.Cast(Of DataRow).Select(Function(r) r("NAME")))
    End Function

    ''' <summary>
    ''' A server node with one database node under it. The tree helpers are checked to add their
    ''' rows as children of that database node, at Nodes(0).Nodes(0).
    ''' </summary>
    Private Function Tree() As TreeView
        Dim view As New TreeView()
        view.Nodes.Add("localhost").Nodes.Add("norvedex")
        Return view
    End Function

    <Fact>
    Public Sub SQL_class_helpers_work_on_real_rows()
        Dim helpers As New SQL()
        Assert.Equal("one,two", Names(helpers.sql_dt(Cnn, "SELECT * FROM HELPED ORDER BY ID")))

        Dim grid As New DataGridView()
        Dim navigator As New BindingNavigator()
        helpers.sql_dgv(Cnn, "SELECT * FROM HELPED", grid, navigator)
        ' The grid is bound to the navigator's BindingSource, not to the DataTable itself, so
        ' moving through the navigator moves the grid.
        Assert.Same(navigator.BindingSource, grid.DataSource)
        Assert.Equal("one,two", Names(CType(navigator.BindingSource.DataSource, DataTable)))
        Assert.Equal(2, navigator.BindingSource.Count)

        ' sql_scalar is only checked for binding the same grid and navigator again. The two-column
        ' query still yields both rows, so the count stays 2.
        helpers.sql_scalar(Cnn, "SELECT ID, NAME FROM HELPED ORDER BY ID", grid, navigator)
        Assert.Same(navigator.BindingSource, grid.DataSource)
        Assert.Equal(2, navigator.BindingSource.Count)

        Dim view As TreeView = helpers.sql_datareader_tree(Cnn, "SELECT TABLE_NAME FROM USER_TABLES", Tree())
        Assert.Contains("HELPED", view.Nodes(0).Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))

        Dim chart As Chart = helpers.sql_chart(Cnn, "SELECT * FROM HELPED", New Chart())
        Assert.Equal(2, CType(chart.DataSource, DataTable).Rows.Count)

        ' The four strings are passed by reference. After the call, name and edition hold the
        ' values from the first row; version is not checked.
        Dim name As String = "", version As String = "", user As String = "", edition As String = ""
        Dim server As DataTable = helpers.sql_server_settings(Cnn, ServerQuery, name, version, user, edition)
        Assert.Equal("localhost", server.Rows(0)("ServerName"))
        Assert.Equal({"localhost", "MariaDB"}, {name, edition})
        Assert.StartsWith("norvedex@", user)

        Assert.Equal("one,two", Names(helpers.sql_update(Cnn, "SELECT * FROM HELPED ORDER BY ID", "HELPED").Tables("HELPED")))
    End Sub

    <Fact>
    Public Sub SQL_class_signs_in_lists_and_passes_on_the_refusal()
        Dim helpers As New SQL()
        Dim combo As New ComboBox With {.Text = "localhost"}
        ' Returns True when the query returns rows, and those rows are added to the combo box in
        ' query order.
        Assert.True(helpers.cnn_ini_sql("localhost", "SELECT NAME FROM HELPED ORDER BY ID", "norvedex", "norvedex", combo))
        Assert.Equal({"one", "two"}, combo.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        ' No row has ID 0, so the empty result gives False instead of an error.
        Assert.False(helpers.cnn_ini_sql("localhost", "SELECT NAME FROM HELPED WHERE ID = 0", "norvedex", "norvedex", combo))
        ' Record.Exception catches what the call throws. This shows that a refused sign-in reaches
        ' the caller as an exception, not as False.
        Dim refused As Exception = Record.Exception(Sub() helpers.cnn_ini_sql("localhost", "SELECT 1 FROM DUAL", "norvedex", "wrong", combo))
        Assert.Contains("Access denied", refused.Message)

        Dim windows As New ComboBox()
        ' cnn_ini takes no user or password. The assertion requires the operating-system user name
        ' to be among the items it adds.
        Assert.True(helpers.cnn_ini("localhost", "SELECT TABLESPACE_NAME FROM USER_TABLESPACES", windows))
        Assert.Contains(Environment.UserName, windows.Items.Cast(Of Object).Select(Function(o) o.ToString()))
    End Sub

    <Fact>
    Public Sub SQLCNN_module_helpers_work_on_real_rows()
        Assert.Equal("one,two", Names(SQLCNN.sql_dt(Cnn, "SELECT * FROM HELPED ORDER BY ID")))
        Dim grid As New DataGridView()
        Dim navigator As New BindingNavigator()
        SQLCNN.sql_dgv(Cnn, "SELECT * FROM HELPED", grid, navigator)
        Assert.Same(navigator.BindingSource, grid.DataSource)
        Assert.Equal(2, navigator.BindingSource.Count)
        SQLCNN.sql_scalar(Cnn, "SELECT ID FROM HELPED", grid, navigator)
        Assert.Same(navigator.BindingSource, grid.DataSource)
        ' UNION adds the literal 'three' to the two distinct names, which gives three child nodes.
        Assert.Equal(3, SQLCNN.sql_datareader_tree(Cnn, "SELECT NAME FROM HELPED UNION SELECT 'three' FROM DUAL", Tree()).Nodes(0).Nodes(0).Nodes.Count)
        Assert.Equal(2, CType(SQLCNN.sql_chart(Cnn, "SELECT * FROM HELPED", New Chart()).DataSource, DataTable).Rows.Count)
        Dim edition As String = ""
        ' Literal strings may be passed to by-reference parameters, and the written values are
        ' then dropped. Only edition is a variable, so only it is checked.
        Assert.Equal("MariaDB", SQLCNN.sql_server_settings(Cnn, ServerQuery, "", "", "", edition).Rows(0)("Edition"))
        Assert.Equal("MariaDB", edition)
        Assert.Equal(2, SQLCNN.sql_update(Cnn, "SELECT * FROM HELPED", "HELPED").Tables("HELPED").Rows.Count)
        Dim combo As New ComboBox With {.Text = "localhost"}
        Assert.True(SQLCNN.cnn_ini_sql("localhost", "SELECT NAME FROM HELPED", "norvedex", "norvedex", combo))
        Assert.True(SQLCNN.cnn_ini("localhost", "SELECT 1 FROM DUAL", combo))
        ' The combo box started empty: two items come from cnn_ini_sql and one from cnn_ini, so
        ' the second call adds to the list without clearing it.
        Assert.Equal(3, combo.Items.Count)
    End Sub

    <Fact>
    Public Sub Helpers_close_their_connections_with_or_without_rows()
        Dim helpers As New SQL()
        Dim combo As New ComboBox With {.Text = "localhost"}
        ' One variable serves all four by-reference arguments, because their values are not
        ' checked here.
        Dim text As String = ""
        ' Each helper, from both the class and the module, runs under Closes with and without
        ' result rows. A connection left open by any of them fails the test.
        Closes(Sub() helpers.cnn_ini("localhost", "SELECT 1 FROM DUAL", combo))
        Closes(Sub() helpers.cnn_ini_sql("localhost", "SELECT NAME FROM HELPED WHERE ID = 0", "norvedex", "norvedex", combo))
        Closes(Sub() helpers.sql_dt(Cnn, "SELECT * FROM HELPED"))
        Closes(Sub() helpers.sql_server_settings(Cnn, ServerQuery, text, text, text, text))
        Closes(Sub() SQLCNN.cnn_ini("localhost", "SELECT 1 FROM DUAL", combo))
        Closes(Sub() SQLCNN.cnn_ini_sql("localhost", "SELECT NAME FROM HELPED WHERE ID = 0", "norvedex", "norvedex", combo))
        Closes(Sub() SQLCNN.sql_dt(Cnn, "SELECT * FROM HELPED"))
        Closes(Sub() SQLCNN.sql_server_settings(Cnn, ServerQuery, text, text, text, text))
    End Sub

    <Fact>
    Public Sub Spanish_login_captions_from_frmlogin1_es()
        Dim form As New frmlogin()
        Language_es.frmlogin1_es(form, form.ch1, form.ch2, form.lbldb, form.lblsv, form.lbluser, form.lblpw, form.lbladb, form.lblcdb, form.lblfor, form.btnVa, form.btndb, form.btnBack)
        Assert.Equal({"Conexión", "Usuario Windows", "Contraseña :", "Atrás"}, {form.Text, form.ch1.Text, form.lblpw.Text, form.btnBack.Text})
        form.Dispose()
    End Sub

    ''' <summary>
    ''' getInstance creates its object only for some selections, and from then on returns that same
    ''' object whatever is selected. The first Null checks hold only if no earlier test in the run
    ''' has made the instance.
    ''' </summary>
    <Fact>
    Public Sub Singleton_is_made_once_a_choice_is_selected_and_kept_after()
        Dim combo As New ComboBox()
        combo.Items.AddRange({"a", "b", "c", "d"})
        Assert.Null(Singleton.getInstance(combo))
        combo.SelectedIndex = 3
        ' Index 3 is selected and still gives Nothing; index 1 is the selection that creates the
        ' instance.
        Assert.Null(Singleton.getInstance(combo))
        combo.SelectedIndex = 1
        Dim made As Singleton = Singleton.getInstance(combo)
        Assert.NotNull(made)
        combo.SelectedIndex = -1
        Assert.Same(made, Singleton.getInstance(combo))
    End Sub
End Class
