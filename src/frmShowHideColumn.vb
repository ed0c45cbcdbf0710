''' <summary>
''' Lets the user choose which columns of the grid on the selected tab of frmSelectionPanel are
''' shown. On load it lists every column of the table held in settings, then sets each check to
''' match the visibility of the grid column at the same index. Show All and Hide All change only the
''' checks. Nothing reaches the grid until Apply copies each check state onto that column's Visible
''' flag. List items and grid columns are matched purely by position, so the settings table and the
''' grid must share column count and order.
''' </summary>
Public Class frmShowHideColumn

    ''' <summary>
    ''' Taken from settings on load. Its columns fill the list, and Apply stores it back with no
    ''' changes.
    ''' </summary>
    Dim dt As DataTable

    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim tabTables As TabControl = frmSelectionPanel.tcTables
        For i As Integer = 0 To clb1.Items.Count - 1
            If clb1.GetItemCheckState(i) = CheckState.Checked Then
                CType(tabTables.SelectedTab.Controls(0), DataGridView).Columns(i).Visible = True
                My.Settings.DataTable_value = dt
            End If
            If clb1.GetItemCheckState(i) = CheckState.Unchecked Then 'or please put "else" instead "if"(if use this), it is meaning if not checked then same
                CType(tabTables.SelectedTab.Controls(0), DataGridView).Columns(i).Visible = False
                My.Settings.DataTable_value = dt
            End If
        Next
    End Sub

    Private Sub btnHideAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideAll.Click

        For i As Integer = 0 To clb1.Items.Count - 1
            clb1.SetItemChecked(i, False)
        Next

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        For i As Integer = 0 To clb1.Items.Count - 1
            clb1.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub frmShowHideColumn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = My.Settings.Frm_Color
        Dim tabTables As TabControl = frmSelectionPanel.tcTables

        dt = My.Settings.DataTable_value

        For Each column As DataColumn In dt.Columns
            clb1.Items.Add(column.ColumnName, True)
        Next

        ' Items were added checked, so this pass replaces that with the grid's real visibility.
        ' For example, a hidden third column leaves item 2 unchecked.
        For i As Integer = 0 To clb1.Items.Count - 1
            If CType(tabTables.SelectedTab.Controls(0), DataGridView).Columns(i).Visible Then
                clb1.SetItemChecked(i, True)
            Else
                clb1.SetItemChecked(i, False)
            End If
        Next
        ' Set after syncing, so a single click toggles an item.
        clb1.CheckOnClick = True
    End Sub


    ''' <summary>
    ''' Undoes any uncheck, so cb1 stays checked.
    ''' </summary>
    Private Sub cb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.CheckedChanged
        If cb1.Checked = False Then
            cb1.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Undoes any check, so cb2 stays unchecked.
    ''' </summary>
    Private Sub cb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.CheckedChanged
        If cb2.Checked = True Then
            cb2.Checked = False
        End If
    End Sub

End Class
