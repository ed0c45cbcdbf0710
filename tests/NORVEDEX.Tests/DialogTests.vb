Imports NORVEDEX

''' <summary>The dialogs that the main window opens: tablespaces, delete, alter, import, updates.</summary>
Public Class DialogTests
    Implements IDisposable

    Private ReadOnly main As frmSelectionPanel

    Public Sub New()
        Drop("CUSTOMERS", "IMPORTED", "PIPED", "FROMXML", "TABBED", "TABBEDTXT", "NOKEY", "NOKEY2")
        Exec("DROP DATABASE IF EXISTS TS_PERM", "DROP DATABASE IF EXISTS TS_TEMP",
             "CREATE TABLE CUSTOMERS (ID NUMBER(10) PRIMARY KEY, NAME VARCHAR2(40), CITY VARCHAR2(40))",
             "INSERT INTO CUSTOMERS VALUES (1, 'Ana', 'Lima')")
        main = Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    Private Function Nodes(tree As TreeView) As IEnumerable(Of String)
        Return tree.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text).ToList()
    End Function

    <Fact>
    Public Sub Tablespaces_are_listed_and_created_permanent_or_temporary_and_bad_names_refused()
        main.tbcMenu.SelectedTab = main.TabManagement
        Dim listed As New List(Of String)
        Dim answers As New Answers(Sub(f)
                                       With CType(f, db_new)
                                           listed.AddRange(Nodes(.TreeView1))
                                           .txtdatabase.Text = "TS_PERM"
                                           .btnAdd.PerformClick()
                                           .rbTemporary.Checked = True
                                           .txtdatabase.Text = "TS_TEMP"
                                           .btnAdd.PerformClick()
                                           .txtdatabase.Text = "1bad"
                                           .btnAdd.PerformClick()
                                           listed.AddRange(Nodes(.TreeView1))
                                           .Close()
                                       End With
                                   End Sub, Answers.OK, Answers.OK, Answers.OK)
        Using answers
            main.btnAddDb.PerformClick()
        End Using
        Assert.Contains("norvedex", listed)
        Assert.Contains("TS_PERM", listed)
        Assert.Contains("TS_TEMP", listed)
        Assert.StartsWith("New permanent tablespace 'TS_PERM'", answers.Messages(0))
        Assert.StartsWith("New temporary tablespace 'TS_TEMP'", answers.Messages(1))
        Assert.Equal("Error adding tablespace" & vbNewLine & "Cause :Invalid tablespace name", answers.Messages(2))
    End Sub

    <Fact>
    Public Sub Table_is_found_by_search_and_deleted_after_confirming()
        main.tbcMenu.SelectedTab = main.TabManagement
        Dim left As New List(Of String)
        Dim answers As New Answers(Sub(f)
                                       With CType(f, table_delete)
                                           .txtSearchTree.Text = "cust"
                                           Assert.Equal("CUSTOMERS", .txttable.Text)
                                           .btnAdd.PerformClick()
                                           left.AddRange(Nodes(.TreeView1))
                                           .Close()
                                       End With
                                   End Sub, Answers.Press("Yes"), Answers.OK)
        Using answers
            main.btnDeleteTable.PerformClick()
        End Using
        Assert.Equal("Do you want to delete table 'CUSTOMERS'?", answers.Messages(0))
        Assert.DoesNotContain("CUSTOMERS", left)
        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM USER_TABLES WHERE TABLE_NAME = 'CUSTOMERS'")))
    End Sub

    ''' <summary>One alteration through table_update's preview: returns the SQL it executed.</summary>
    Private Function Alter(form As table_update, choice As RadioButton, column As String, type As String, length As String, Optional key As Boolean = False) As String
        choice.Checked = True
        form.btnSelect.PerformClick()
        form.cbPK.Checked = key
        form.cbNotNull.Checked = key
        form.txtcolumn.Text = column
        form.cboDataType.Text = type
        form.txtlength.Text = length
        form.btnAdd.PerformClick()
        form.btnAdd1.PerformClick()
        Dim sql As String = form.txtresult.Text
        form.btnExecute.PerformClick()
        Return sql
    End Function

    <Fact>
    Public Sub Columns_are_added_updated_and_removed_through_the_preview()
        Open(main, "CUSTOMERS")
        main.tbcMenu.SelectedTab = main.TabManagement
        Dim executed As New List(Of String)
        Dim answers As New Answers(Sub(f)
                                       Dim form As table_update = CType(f, table_update)
                                       executed.Add(String.Join(" ", Nodes(form.TreeView1)))
                                       executed.Add(Alter(form, form.rbAdd, "EMAIL", "VARCHAR2", "60"))
                                       executed.Add(Alter(form, form.rbUpdate, "CITY", "VARCHAR2", "80"))
                                       executed.Add(Alter(form, form.rbRemove, "NAME", "", ""))
                                       form.Close()
                                   End Sub, Answers.OK, Answers.OK, Answers.OK)
        Using answers
            main.btnUpdateTable.PerformClick()
        End Using
        Assert.Equal({"ID NAME CITY", "ALTER TABLE CUSTOMERS" & vbNewLine & "ADD COLUMN EMAIL VARCHAR2 (60)",
                      "ALTER TABLE CUSTOMERS" & vbNewLine & "MODIFY COLUMN CITY VARCHAR2 (80)",
                      "ALTER TABLE CUSTOMERS" & vbNewLine & "DROP COLUMN NAME"}, executed)
        Assert.All(answers.Messages, Sub(m) Assert.EndsWith("was updated", m))
        Assert.Equal("ID CITY EMAIL", String.Join(" ", New SQL().sql_dt(Cnn, "SELECT COLUMN_NAME FROM USER_TAB_COLUMNS WHERE TABLE_NAME = 'CUSTOMERS'").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal(80L, Convert.ToInt64(Scalar("SELECT DATA_LENGTH FROM USER_TAB_COLUMNS WHERE TABLE_NAME = 'CUSTOMERS' AND COLUMN_NAME = 'CITY'")))
    End Sub

    <Fact>
    Public Sub Primary_key_is_set_on_an_updated_column_or_on_an_added_one()
        Exec("CREATE TABLE NOKEY (CODE VARCHAR2(10))", "CREATE TABLE NOKEY2 (CODE VARCHAR2(10))")
        Dim executed As New List(Of String)
        For Each table As String In {"NOKEY", "NOKEY2"}
            main.tbcMenu.SelectedTab = main.TabManagement
            Open(main, table)
            Using New Answers(Sub(f)
                                  Dim form As table_update = CType(f, table_update)
                                  If table = "NOKEY" Then
                                      executed.Add(Alter(form, form.rbUpdate, "CODE", "VARCHAR2", "10", key:=True))
                                  Else
                                      executed.Add(Alter(form, form.rbAdd, "ID", "NUMBER", "10", key:=True))
                                  End If
                                  form.Close()
                              End Sub, Answers.OK)
                main.btnUpdateTable.PerformClick()
            End Using
        Next
        Assert.Equal({"ALTER TABLE NOKEY" & vbNewLine & "ADD CONSTRAINT NOKEY_CODE_pk PRIMARY KEY (CODE)",
                      "ALTER TABLE NOKEY2" & vbNewLine & "ADD COLUMN ID NUMBER (10) NOT NULL," & vbNewLine & "ADD CONSTRAINT NOKEY2_ID_pk PRIMARY KEY (ID)"}, executed)
        Assert.Equal("CODE ID", String.Join(" ", New SQL().sql_dt(Cnn, "SELECT COLUMN_NAME FROM information_schema.COLUMNS WHERE TABLE_SCHEMA = 'norvedex' AND COLUMN_KEY = 'PRI' AND TABLE_NAME LIKE 'NOKEY%' ORDER BY TABLE_NAME").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    ''' <summary>
    ''' Imports a file into the named table from the main window: preview through the button given, then
    ''' create; returns the messages shown.
    ''' </summary>
    Private Function Import(file As String, table As String, Optional delimiter As String = Nothing, Optional closing As Integer = 1) As List(Of String)
        main.tbcMenu.SelectedTab = main.TabData
        Dim done As Boolean
        Dim finish As Action(Of Form) = Sub(f)
                                            closing -= 1
                                            done = closing = 0
                                            Answers.OK.Invoke(f)
                                        End Sub
        Dim replies As New Answers({CType(Sub(f)
                                       With CType(f, frmImport)
                                           If delimiter = vbTab Then
                                               .cbDelTab.Checked = True
                                           ElseIf delimiter IsNot Nothing Then
                                               .cbDelOther.Checked = True
                                               .txtCBOther.Text = delimiter
                                           End If
                                           If file.EndsWith(".xml") Then
                                               .btnXML.PerformClick()
                                           ElseIf file.EndsWith(".txt") Then
                                               .btnImportText.PerformClick()
                                           Else
                                               .btnImportCSV.PerformClick()
                                           End If
                                           .txtTableName.Text = table
                                           .btnCreateTable.PerformClick()
                                           Do Until done
                                               Application.DoEvents()
                                           Loop
                                           .Close()
                                       End With
                                   End Sub, Action(Of Form)), Choose(file), Answers.OK}.Concat(Enumerable.Repeat(finish, closing)).ToArray())
        Using replies
            main.btnImportCSV.PerformClick()
        End Using
        Return replies.Messages
    End Function

    <Fact>
    Public Sub CSV_text_and_XML_files_are_imported_into_new_tables()
        Assert.Equal("Data have been imported to table 'IMPORTED'", Import(Made("people.csv", "CODE,NAME", "1,Ana", "2,Bo", "3,Cy"), "IMPORTED").Last())
        Assert.Equal("Bo", Scalar("SELECT NAME FROM IMPORTED WHERE CODE = '2'"))
        Import(Made("piped.txt", "CODE|CITY", "7|Lima", "8|Oslo"), "PIPED", "|")
        Assert.Equal("Oslo", Scalar("SELECT CITY FROM PIPED WHERE CODE = '8'"))
        Import(Made("rows.xml", "<rows>", "<row><CODE>5</CODE><NAME>Eve</NAME></row>", "<row><CODE>6</CODE><NAME>Fay</NAME></row>", "</rows>"), "FROMXML")
        Assert.Equal(2L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM FROMXML")))
        ' Tab-separated, the CSV file without a line break after its last record.
        Dim tabbed As String = Made("tabbed.csv", "CODE" & vbTab & "NAME", "1" & vbTab & "Ana", "2" & vbTab & "Bo")
        IO.File.WriteAllText(tabbed, IO.File.ReadAllText(tabbed).TrimEnd())
        Import(tabbed, "TABBED", vbTab)
        Assert.Equal("Bo", Scalar("SELECT NAME FROM TABBED WHERE CODE = '2'"))
        Import(Made("tabbed.txt", "CODE" & vbTab & "CITY", "7" & vbTab & "Lima"), "TABBEDTXT", vbTab)
        Assert.Equal("Lima", Scalar("SELECT CITY FROM TABBEDTXT WHERE CODE = '7'"))
    End Sub

    <Fact>
    Public Sub Import_errors_are_reported_and_leave_no_table_half_made()
        Assert.StartsWith("Error creating table", Import(Made("same.csv", "ID,NAME", "9,Ivy"), "CUSTOMERS").Last())
        Assert.Equal(1L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM CUSTOMERS")))
        Assert.Contains("Invalid column name 'FULL NAME'", Import(Made("bad.csv", "ID,FULL NAME", "1,Ann Lee"), "IMPORTED").Last())
        Dim messages As List(Of String) = Import(Made("twice.csv", "CODE,NAME", "1,Ana", "1,Ann"), "IMPORTED", closing:=2)
        Assert.StartsWith("Dropping created table", messages.Last())
        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM USER_TABLES WHERE TABLE_NAME = 'IMPORTED'")))
    End Sub

    <Fact>
    Public Sub Update_check_says_the_program_is_up_to_date()
        Dim shown As New List(Of String)
        Using New Answers(Sub(f)
                              With CType(f, frmMsg)
                                  shown.Add(.Label1.Text)
                                  .Button1.PerformClick()
                              End With
                          End Sub, Sub(f)
                                       shown.Add(f.Text)
                                       f.Close()
                                   End Sub)
            main.btnUpdatemenu.PerformClick()
            main.CheckForUpdatesToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal({"ELRANEX SQL is Up to Date", "Update Version"}, shown)
    End Sub
End Class
