' Sorts the DataGridView that is the first control on the first tab page of
' frmSelectionPanel.tcTables, then restyles and renumbers it. Load fills two checked lists with
' the column names of My.Settings.DataTable_value. cb1 and cb2 choose which list is active: cb2
' enables clb1 for a descending sort, and cb1 enables clb2 for an ascending sort. Apply maps each
' checked item index to the grid column at that index, and clear re-sorts by the current column
' and hides its glyph.
Imports System.Windows.Forms
Imports System.Linq

''' <summary>
''' Sorts the first grid on frmSelectionPanel.tcTables by the checked columns. The grid's column
''' order must match the columns of My.Settings.DataTable_value.
''' </summary>
Public Class frmFilter

#Region "Close form when user press the Esc key"
    '============================Use Esc to close this form============================
    '==================================================================================
    Private Sub esc_keyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.Escape) Then
            Me.Close()
        End If
    End Sub
    '==================================================================================
    '==================================================================================
#End Region

#Region "Define and Add columns names to the checkBoxlists"
    ''' <summary>
    ''' Column order here fixes the item indexes that btnApply_Click uses directly as grid column
    ''' indexes.
    ''' </summary>
    Dim dt As DataTable
    Private Sub frmFilter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.Frm_Color
        dt = My.Settings.DataTable_value
        ' Both lists get the same names in the same order, so item i in either list stands for
        ' column i.
        For Each c As DataColumn In dt.Columns
            clb1.Items.Add(c.ColumnName, False)
        Next
        For Each c As DataColumn In dt.Columns
            clb2.Items.Add(c.ColumnName, False)
        Next
        clb1.CheckOnClick = True
        clb2.CheckOnClick = True
    End Sub
#End Region

#Region "Codes to check the order check boxes"
    Private Sub cb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.CheckedChanged
        ' Setting cb1 to Unchecked fires cb1_CheckedChanged, which then does nothing because cb1
        ' is no longer checked. Unchecking cb2 by hand leaves both lists' Enabled states as they
        ' were.
        If cb2.CheckState = CheckState.Checked Then
            cb1.CheckState = CheckState.Unchecked
            clb2.Enabled = False
            clb1.Enabled = True
        End If
    End Sub
    Private Sub cb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.CheckedChanged
        If cb1.CheckState = CheckState.Checked Then
            cb2.CheckState = CheckState.Unchecked
            clb1.Enabled = False
            clb2.Enabled = True
        End If
    End Sub
#End Region

#Region "Codes to apply sort to the selected column in checBoxlists"
    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim tbctrl As TabControl = frmSelectionPanel.tcTables
        ' cb2 is tested first, so it wins if both are somehow checked, and nothing happens if
        ' neither is. DataGridView.Sort orders by one column only, so every checked item re-sorts
        ' the grid and the last one wins. For example, with items 1 and 3 checked, the grid ends
        ' sorted descending by column 3.
        If cb2.Checked Then
            For i As Integer = 0 To clb1.Items.Count - 1
                If clb1.GetItemCheckState(i) = CheckState.Checked Then
                    CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).Sort( _
                    CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).Columns.Item(i), System.ComponentModel.ListSortDirection.Descending)
                    ' The grid is restyled and renumbered after each sort, so the row header
                    ' numbers follow the new display order.
                    setrownumber(CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView))
                End If
            Next
        ElseIf cb1.Checked Then
            For j As Integer = 0 To clb2.Items.Count - 1
                If clb2.GetItemCheckState(j) = CheckState.Checked Then
                    CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).Sort( _
                    CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).Columns.Item(j), System.ComponentModel.ListSortDirection.Ascending)
                    setrownumber(CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView))
                End If
            Next
        End If
    End Sub
#End Region

#Region "Clear Sort filter codes"
    Private Sub btnClearFilters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearFilters.Click
        Dim tbctrl As TabControl = frmSelectionPanel.tcTables
        ' SortedColumn is Nothing when the grid is unsorted. Sort then throws, the empty Catch
        ' absorbs it, and the click has no effect.
        Dim sortCol As DataGridViewColumn = CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).SortedColumn
        ' SortOrder.None and SortOrder.Ascending both map to Ascending, so only a descending grid
        ' keeps Descending here.
        Dim sortDir As System.ComponentModel.ListSortDirection = If(CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).SortOrder = SortOrder.Descending, System.ComponentModel.ListSortDirection.Descending, System.ComponentModel.ListSortDirection.Ascending)

        Try

            ' sortDir is the grid's current direction, so the grid keeps its order while the glyph
            ' is cleared.
            CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView).Sort(sortCol, sortDir)

            ' Both branches do the same work: they hide the header arrow, reset the column to
            ' automatic sorting so a header click can sort it again, and restyle the grid.
            If sortDir = System.ComponentModel.ListSortDirection.Ascending Then
                sortCol.HeaderCell.SortGlyphDirection = SortOrder.None
                sortCol.SortMode = DataGridViewColumnSortMode.Automatic
                sortDir = System.ComponentModel.ListSortDirection.Descending
                setrownumber(CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView))
            ElseIf sortDir = System.ComponentModel.ListSortDirection.Descending Then
                sortCol.HeaderCell.SortGlyphDirection = SortOrder.None
                sortCol.SortMode = DataGridViewColumnSortMode.Automatic
                sortDir = System.ComponentModel.ListSortDirection.Ascending
                setrownumber(CType(tbctrl.TabPages.Item(0).Controls.Item(0), DataGridView))
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Applies fixed header styling and the user's font, colour, border and row colour settings to
    ''' the grid. It then writes 1-based row numbers into the row headers in current display order.
    ''' </summary>
    Private Sub setrownumber(ByVal dgv As DataGridView)
        Dim h As New DataGridViewCellStyle()
        h.BackColor = Color.Gainsboro
        h.Font = New Font("Verdana", 9, FontStyle.Bold)
        With dgv
            .ColumnHeadersDefaultCellStyle = h
            .AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .ColumnHeadersHeight = 30
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Raised
            .GridColor = Color.Black
            .CellBorderStyle = My.Settings.BorderCell_User
            .BackgroundColor = Color.WhiteSmoke

            .DefaultCellStyle.SelectionBackColor = Color.Orange
            .DefaultCellStyle.SelectionForeColor = Color.White

            ' The zoom setting is stored as text and becomes the cell font size. Convert.ToSingle
            ' throws if the text is not a number in the current culture.
            Dim Sng_Value As Single = Convert.ToSingle(My.Settings.Str_Value_Zoom)
            .DefaultCellStyle.Font = New Font(My.Settings.Font_User, Sng_Value, My.Settings.FontStyle_User)
            .DefaultCellStyle.ForeColor = My.Settings.FontColor_User

            .RowsDefaultCellStyle.BackColor = My.Settings.Frm_Color_Row
            .AlternatingRowsDefaultCellStyle.BackColor = My.Settings.Frm_Color_Row1

        End With

        For Each row As DataGridViewRow In dgv.Rows
            ' Row.Index follows the sorted order, so the top row gets "1", the second gets "2",
            ' and so on. The same text is also used as the tooltip.
            row.HeaderCell.Value = (row.Index + 1).ToString()
            row.HeaderCell.ToolTipText = (row.Index + 1).ToString()
        Next row
    End Sub
#End Region

#Region "Check if checkBoxList checked"
    ''' <summary>
    ''' Any change of selection unchecks every other item in the list.
    ''' </summary>
    Private Sub clb1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clb1.SelectedIndexChanged
        ' The current selection keeps its check state while every other item is cleared. With
        ' CheckOnClick on, clicking a new item leaves that item as the only checked one.
        For i As Integer = 0 To clb1.Items.Count - 1
            If i <> clb1.SelectedIndex Then clb1.SetItemChecked(i, False)
        Next
    End Sub
    Private Sub clb2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clb2.SelectedIndexChanged
        ' Same rule for clb2, which feeds the ascending branch of btnApply_Click.
        For j As Integer = 0 To clb2.Items.Count - 1
            If j <> clb2.SelectedIndex Then clb2.SetItemChecked(j, False)
        Next
    End Sub
#End Region

End Class
