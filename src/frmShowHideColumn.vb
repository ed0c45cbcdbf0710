Public Class frmShowHideColumn

    Dim dt As DataTable

    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        Dim tabImport As TabControl = frmSelectionPanel.tcTables
        For i As Integer = 0 To clb1.items.count - 1
            If clb1.getitemcheckstate(i) = CheckState.Checked Then
                CType(tabImport.SelectedTab.Controls(0), DataGridView).Columns(i).Visible = True
                My.Settings.DataTable_value = dt
            End If
            If clb1.getitemcheckstate(i) = CheckState.Unchecked Then 'or please put "else" instead "if"(if use this), it is meaning if not checked then same
                CType(tabImport.SelectedTab.Controls(0), DataGridView).Columns(i).Visible = False
                My.Settings.DataTable_value = dt
            End If
        Next
    End Sub

    Private Sub btnHideAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHideAll.Click

        For i As Integer = 0 To clb1.items.count - 1
            clb1.setitemchecked(i, False)
        Next

    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        For i As Integer = 0 To clb1.items.count - 1
            clb1.setitemchecked(i, True)
        Next
    End Sub

    Private Sub frmShowHideColumn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = My.Settings.Frm_Color
        Dim tabImport As TabControl = frmSelectionPanel.tcTables

        Me.BackColor = My.Settings.Frm_Color

        dt = My.Settings.DataTable_value

        For Each column As DataColumn In dt.Columns
            clb1.items.add(column.ColumnName, True)
        Next

        For i As Integer = 0 To clb1.items.count - 1
            If CType(tabImport.SelectedTab.Controls(0), DataGridView).Columns(i).Visible Then
                clb1.setitemchecked(i, True)
            Else
                clb1.setitemchecked(i, False)
            End If
        Next
        clb1.CheckOnClick = True
    End Sub


    Private Sub cb1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb1.CheckedChanged
        If cb1.Checked = False Then
            cb1.Checked = True
        End If
    End Sub

    Private Sub cb2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cb2.CheckedChanged
        If cb2.Checked = True Then
            cb2.Checked = False
        End If
    End Sub

End Class
