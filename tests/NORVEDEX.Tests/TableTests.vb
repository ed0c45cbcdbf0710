Imports NORVEDEX

''' <summary>The main window's tables: tree, grid, reload, revert, save, primary key and its dialogs.</summary>
Public Class TableTests
    Implements IDisposable

    ''' <summary>
    ''' The main window built for each test, already past the trial and the sign-in.
    ''' </summary>
    Private ReadOnly main As frmSelectionPanel

    ''' <summary>
    ''' Recreates both tables before each test. CUSTOMERS has a primary key and a NOT NULL CITY.
    ''' NOTES has no key, which is what makes saving it open frmPrimaryKey.
    ''' </summary>
    Public Sub New()
        Drop("CUSTOMERS", "NOTES")
        Exec("CREATE TABLE CUSTOMERS (ID NUMBER(10) PRIMARY KEY, NAME VARCHAR2(40), CITY VARCHAR2(40) NOT NULL)",
             "INSERT INTO CUSTOMERS VALUES (1, 'Ana', 'Lima')",
             "INSERT INTO CUSTOMERS VALUES (2, 'Bo', 'Oslo')",
             "INSERT INTO CUSTOMERS VALUES (3, 'Cy', 'Rome')",
             "CREATE TABLE NOTES (TXT VARCHAR2(50))",
             "INSERT INTO NOTES VALUES ('first')",
             "INSERT INTO NOTES VALUES ('second')")
        main = Start()
    End Sub

    ''' <summary>
    ''' Closes the main window after each test, so the next constructor's Start makes a fresh one.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Finish()
    End Sub

    <Fact>
    Public Sub Tree_lists_the_tables_of_the_schema()
        ' Refreshes the tree, so tables created after the window opened are listed.
        main.btnRefreshDatabase.PerformClick()
        Dim tables = main.Tree1.Nodes(0).Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) n.Text)
        Assert.Contains("CUSTOMERS", tables)
        Assert.Contains("NOTES", tables)
    End Sub

    <Fact>
    Public Sub Opened_table_shows_its_rows_numbered_with_its_name()
        Dim grid As DataGridView = Open(main, "CUSTOMERS")
        Assert.Equal({"Ana", "Bo", "Cy"}, grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("NAME").Value)))
        ' Row headers are numbered from 1, so the third row (index 2) shows "3".
        Assert.Equal("3", grid.Rows(2).HeaderCell.Value)
        Assert.Equal("CUSTOMERS", main.txttableshow.Text)
        Assert.Equal("CUSTOMERS", Settings.Login_Table_Cnn)
        ' The open table is held in the DataTable_value setting, which is the same object the
        ' navigator is bound to. Other tests edit that setting directly.
        Assert.Same(main.bn1.BindingSource.DataSource, Settings.DataTable_value)
        Assert.Equal(3, main.bn1.BindingSource.Count)
        ' The navigator moves the grid's current row from index 0 to index 1.
        main.bn1.MoveNextItem.PerformClick()
        Assert.Equal(1, grid.CurrentRow.Index)
    End Sub

    ''' <summary>Whether the tab control, owner-drawn, draws anything in the header of its first tab.</summary>
    Private Function DrawsFirstHeader(tabs As TabControl) As Boolean
        ' Draws the first tab's header into a white 120 by 24 bitmap by calling the protected
        ' OnDrawItem through reflection. The header counts as drawn if any pixel has a red value
        ' below 128, which white never has.
        Using picture As New Drawing.Bitmap(120, 24), canvas As Drawing.Graphics = Drawing.Graphics.FromImage(picture)
            canvas.Clear(Drawing.Color.White)
            Dim draw As Reflection.MethodInfo = GetType(TabControl).GetMethod("OnDrawItem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            draw.Invoke(tabs, {New DrawItemEventArgs(canvas, tabs.Font, New Drawing.Rectangle(0, 0, 120, 24), 0, DrawItemState.None)})
            Return Enumerable.Range(0, 120 * 24).Any(Function(i) picture.GetPixel(i Mod 120, i \ 120).R < 128)
        End Using
    End Function

    <Fact>
    Public Sub Ribbon_and_opened_table_tabs_show_their_names()
        ' Opening a table adds a tab to tcTables, so both tab controls have a first header to
        ' draw.
        Open(main, "NOTES")
        Assert.True(DrawsFirstHeader(main.tbcMenu))
        Assert.True(DrawsFirstHeader(main.tcTables))
    End Sub

    <Fact>
    Public Sub Revert_brings_back_the_old_values_and_reload_the_saved_ones()
        Dim grid As DataGridView = Open(main, "CUSTOMERS")
        grid.Rows(0).Cells("NAME").Value = "Zed"
        ' Discarding restores the value read from the database before the edit.
        main.tsmiDiscardAll.PerformClick()
        Assert.Equal("Ana", grid.Rows(0).Cells("NAME").Value)
        ' The database is changed behind the grid, so only a reload can show "Ann".
        Exec("UPDATE CUSTOMERS SET NAME = 'Ann' WHERE ID = 1")
        ' The Edition tab is selected before its buttons are clicked, as a user would do.
        main.tbcMenu.SelectedTab = main.TabEdition
        main.btnReload.PerformClick()
        Assert.Equal("Ann", grid.Rows(0).Cells("NAME").Value)
    End Sub

    <Fact>
    Public Sub Save_writes_changed_added_and_deleted_rows()
        Open(main, "CUSTOMERS")
        Dim table As DataTable = Settings.DataTable_value
        ' Three kinds of change go into one save: row 0 (ID 1) is edited, a row with ID 4 is
        ' added, and row 1 (ID 2) is deleted. The added row goes at the end, so index 1 still
        ' refers to ID 2.
        table.Rows(0)("NAME") = "Zed"
        table.Rows.Add(4, "Di", "Kyiv")
        table.Rows(1).Delete()
        main.tbcMenu.SelectedTab = main.TabEdition
        main.btnSave1.PerformClick()
        Assert.Equal("Zed", Scalar("SELECT NAME FROM CUSTOMERS WHERE ID = 1"))
        Assert.Equal("Di", Scalar("SELECT NAME FROM CUSTOMERS WHERE ID = 4"))
        Assert.Equal(0L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM CUSTOMERS WHERE ID = 2")))
    End Sub

    <Fact>
    Public Sub Failed_save_is_reported()
        Open(main, "CUSTOMERS")
        ' ID 1 is already used, so the key refuses the row and the save fails with a message.
        Settings.DataTable_value.Rows.Add(1, "Twin", "Lima")
        Dim answers As New Answers(Answers.OK)
        Using answers
            main.tbcMenu.SelectedTab = main.TabEdition
            main.btnSave1.PerformClick()
        End Using
        Assert.StartsWith("Error saving table", answers.Messages.Single())
    End Sub

    ''' <summary>Saves NOTES, which has no key: frmPrimaryKey opens and adds one as chosen.</summary>
    Private Function Save_without_key(choose As Action(Of frmPrimaryKey)) As Answers
        Open(main, "NOTES")
        Settings.DataTable_value.Rows.Add("third")
        main.tbcMenu.SelectedTab = main.TabEdition
        ' The first answer fills the key dialog through choose and presses its add button. The
        ' second answer presses Yes on the message box that follows.
        Dim answers As New Answers(Sub(f)
                                       choose(CType(f, frmPrimaryKey))
                                       CType(f, frmPrimaryKey).btnAddPrimaryKey.PerformClick()
                                   End Sub, Answers.Press("Yes"))
        Using answers
            main.btnSave1.PerformClick()
            ' Answers run later from the message loop, so messages are pumped until the key dialog
            ' is gone. Ending the Using sooner would dispose Answers while an answer was still
            ' queued, and its Dispose asserts the queue is empty.
            Do While Application.OpenForms.OfType(Of frmPrimaryKey).Any()
                Application.DoEvents()
            Loop
        End Using
        Return answers
    End Function

    <Fact>
    Public Sub Table_without_key_gets_one_on_an_existing_column_then_saves()
        Dim answers As Answers = Save_without_key(Sub(form)
                                                      form.rb1.Checked = True
                                                      form.cboColumn.Text = "TXT"
                                                  End Sub)
        Assert.StartsWith("Column as primary key was added", answers.Messages.Single())
        ' Once the key is added, the table holds only the two saved rows; the unsaved "third" is
        ' not in it.
        Assert.Equal(2, Settings.DataTable_value.Rows.Count)
        ' The row is added again and saved now that the key exists, which gives three rows in the
        ' database.
        Settings.DataTable_value.Rows.Add("third")
        main.btnSave1.PerformClick()
        Assert.Equal(3L, Convert.ToInt64(Scalar("SELECT COUNT(*) FROM NOTES")))
    End Sub

    <Fact>
    Public Sub Table_without_key_gets_a_new_column_numbered_by_rownum()
        Save_without_key(Sub(form)
                             form.rb2.Checked = True
                             form.txtColName.Text = "ID"
                         End Sub)
        ' The new ID column numbers the existing rows in the order they are read: "first" gets 1
        ' and "second" gets 2.
        Assert.Equal("first", Scalar("SELECT TXT FROM NOTES WHERE ID = 1"))
        Assert.Equal("second", Scalar("SELECT TXT FROM NOTES WHERE ID = 2"))
        Assert.Contains("ID", Settings.DataTable_value.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName))
    End Sub

    <Fact>
    Public Sub Sort_form_sorts_descending_and_ascending_by_the_clicked_column_and_clears()
        Dim grid As DataGridView = Open(main, "CUSTOMERS")
        main.tbcMenu.SelectedTab = main.TabOperation
        Dim seen As New List(Of Object)
        Using New Answers(Sub(f)
                              With CType(f, frmFilter)
                                  ' Item 1 of clb1 is NAME (the columns are ID, NAME, CITY).
                                  ' Sorting it descending puts Cy before Bo and Ana.
                                  Click(.clb1, 1)
                                  .btnApply.PerformClick()
                                  seen.Add(grid.Rows(0).Cells("NAME").Value)
                                  .btnClearFilters.PerformClick()
                                  seen.Add(grid.Rows(0).Cells("NAME").Value)
                                  seen.Add(grid.Columns("NAME").HeaderCell.SortGlyphDirection)
                                  ' With cb1 checked, item 2 of clb2 (CITY) sorts ascending, so
                                  ' Lima comes before Oslo and Rome.
                                  .cb1.Checked = True
                                  Click(.clb2, 2)
                                  .btnApply.PerformClick()
                                  seen.Add(grid.Rows(0).Cells("CITY").Value)
                                  .btnClearFilters.PerformClick()
                                  seen.Add(grid.Columns("CITY").HeaderCell.SortGlyphDirection)
                                  .Close()
                              End With
                          End Sub)
            main.btnSortForm.PerformClick()
        End Using
        ' Clearing keeps the order and drops the sort glyph.
        Assert.Equal({"Cy", "Cy", SortOrder.None, "Lima", SortOrder.None}, seen)
    End Sub

    <Fact>
    Public Sub Show_hide_form_hides_and_shows_columns()
        Dim grid As DataGridView = Open(main, "CUSTOMERS")
        main.tbcMenu.SelectedTab = main.TabTableLayout
        Using New Answers(Sub(f)
                              With CType(f, frmShowHideColumn)
                                  ' Unchecking item 2 hides CITY, column 2; Show all followed by
                                  ' Apply brings it back.
                                  .clb1.SetItemChecked(2, False)
                                  .btnApply.PerformClick()
                                  Assert.False(grid.Columns(2).Visible)
                                  .btnShowAll.PerformClick()
                                  .btnApply.PerformClick()
                                  Assert.True(grid.Columns(2).Visible)
                                  .Close()
                              End With
                          End Sub)
            main.btnShowColumn.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub Table_info_lists_columns_with_type_length_and_nullable()
        Open(main, "CUSTOMERS")
        Dim rows As New List(Of String)
        ' Kept, so that a connection the form leaves open is not closed by the collector.
        Dim shown As Form = Nothing
        ' Runs the dialog under Closes, so a connection the info form leaves open fails the test.
        Closes(Sub()
                   Using New Answers(Sub(f)
                                         shown = f
                                         Dim info As DataTable = CType(CType(f, frmTableInfo).dgv1.DataSource, DataTable)
                                         ' Joins each row's fields with spaces: column name, type,
                                         ' length and nullable flag.
                                         rows.AddRange(info.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
                                         f.Close()
                                     End Sub)
                       main.TableInfoToolStripMenuItem.PerformClick()
                   End Using
               End Sub)
        GC.KeepAlive(shown)
        ' ID NUMBER(10) is listed as DECIMAL 10. The nullable flag follows the table's
        ' constraints: only NAME may be null, since ID is the key and CITY is NOT NULL.
        Assert.Equal({"ID DECIMAL 10 N", "NAME VARCHAR 40 Y", "CITY VARCHAR 40 N"}, rows)
    End Sub
End Class
