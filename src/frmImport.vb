' Loads a delimited text, CSV or XML file into a preview grid, then creates an Oracle table from
' the previewed columns and inserts the previewed rows into it. An import button chooses a loader
' from the checked delimiter box; every loader reads the file through import_data (or
' DataSet.ReadXml), binds the result through a BindingSource to dgv1Import and bn1, and styles the
' grid with setrownumber. Create Table validates the name and starts Timerpb, whose ticks call
' create_table_schema at 90 and then fill_table_schema at 190. Both steps read the grid rather
' than the file and connect with the connection string decrypted into the hidden txthidecnn at
' load time. If the insert fails, the table created in the earlier step is dropped.
Imports System.Xml
Imports System.Text.RegularExpressions
Imports Oracle.DataAccess.Client

Public Class frmImport

    Private con As OracleConnection
    ''' <summary>
    ''' Shared by fill_table_schema and its rollback; cmd is also reassigned by create_table_schema,
    ''' so each holds only the most recent command or adapter.
    ''' </summary>
    Private adap As OracleDataAdapter
    ''' <summary>
    ''' Set only by import_data, and only when it is called with header False.
    ''' </summary>
    Private dset As DataSet
    Private cmd As OracleCommand
    Private cmdb As OracleCommandBuilder

    ''' <summary>
    ''' Win32 SendMessage import; ChangeProgBarColor uses it to send a message straight to the
    ''' progress bar's window handle.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("user32.dll", EntryPoint:="SendMessage", CharSet:=System.Runtime.InteropServices.CharSet.Auto, SetLastError:=True)> _
    Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    End Function

    ''' <summary>
    ''' Green is 1, so by enum auto-numbering Red is 2 and Yellow is 3; ChangeProgBarColor passes
    ''' the number itself as wParam.
    ''' </summary>
    Public Enum ProgressBarColor
        Green = 1
        Red
        Yellow
    End Enum

    Private Sub Me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Passes the enum's numeric value as wParam, with lParam left at 0; the handle must exist, and
    ''' reading Handle creates it if it has not been created yet.
    ''' </summary>
    Private Shared Sub ChangeProgBarColor(ByVal ProgressBar_Name As ProgressBar, ByVal ProgressBar_Color As ProgressBarColor)
        SendMessage(ProgressBar_Name.Handle, &H410, ProgressBar_Color, 0)
    End Sub

    ''' <summary>
    ''' One TripleDES provider and one MD5 provider are kept for the form's lifetime; Decrypt sets
    ''' the key again on each call, so no key carries over between calls.
    ''' </summary>
    Private DES As New System.Security.Cryptography.TripleDESCryptoServiceProvider
    Private MD5 As New System.Security.Cryptography.MD5CryptoServiceProvider

    ''' <summary>
    ''' Encodes the text as ASCII before hashing, so any non-ASCII character is replaced by '?' and
    ''' hashes the same as a literal '?'; the result is always 16 bytes.
    ''' </summary>
    Public Function MD5Hash(ByVal value As String) As Byte()
        Return MD5.ComputeHash(System.Text.ASCIIEncoding.ASCII.GetBytes(value))
    End Function

    ''' <summary>
    ''' The 16-byte MD5 hash of Keys becomes the TripleDES key, and ECB mode needs no IV. The input
    ''' must be Base64, or FromBase64String throws; a wrong key usually fails in TransformFinalBlock
    ''' with a padding error. The plain bytes are read back as ASCII.
    ''' </summary>
    Public Function Decrypt(ByVal EncryptedString As String, ByVal Keys As String) As String
        DES.Key = MD5Hash(Keys)
        DES.Mode = System.Security.Cryptography.CipherMode.ECB
        Dim Buffer As Byte() = Convert.FromBase64String(EncryptedString)
        Return System.Text.ASCIIEncoding.ASCII.GetString(DES.CreateDecryptor().TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function

    ''' <summary>
    ''' Fills the hidden text boxes that later steps read; txthidecnn supplies the connection string
    ''' for both create_table_schema and fill_table_schema.
    ''' </summary>
    Private Sub load_login_settings()
        txthidecnn.Text = Decrypt(My.Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
        txthidedb.Text = My.Settings.NoLogin_Database
        txtTableFileName.Text = My.Settings.Login_Table_Cnn
        txthidesv.Text = My.Settings.NoLogin_Server
    End Sub

    ''' <summary>
    ''' Hides the helper controls and the table group box, which only appear after a successful
    ''' preview, then loads the stored connection settings.
    ''' </summary>
    Private Sub frmImport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = My.Settings.Frm_Color

        ' Start row for import_data: lines(0) is always the header, so the minimum of 1 is the
        ' first data line.
        NumericUpDown1.Minimum = 1
        NumericUpDown1.Maximum = 10000
        NumericUpDown1.Value = 1
        ' One-based position of the primary key column; create_table_schema subtracts 1, so the
        ' default of 1 picks the first column.
        NumericUpDown2.Minimum = 1
        NumericUpDown2.Maximum = 100
        NumericUpDown2.Value = 1
        txthidecnn.Visible = False
        txthidedb.Visible = False
        txthidesv.Visible = False
        txtTableFileName.Visible = False
        PictureBox1.Visible = False
        mtxt1.Visible = False
        pbCreateTable.Visible = False
        gbTable.Visible = False
        load_login_settings()
        cbDelComma.Checked = True
        cbHeaderImport.Checked = True
        btnCreateTable.Enabled = True

        ' Runs once at load, so the bar keeps this state for every later run of the timer.
        ChangeProgBarColor(pbCreateTable, ProgressBarColor.Red)

    End Sub

    Private Sub btnImportCSV_Click(sender As System.Object, e As System.EventArgs) Handles btnImportCSV.Click

        Try

            gbTable.Visible = False

            ' Only the first checked box in this order is used, and the CheckedChanged handlers
            ' keep at most one checked. Tab goes through the space import, which then splits on a
            ' tab.
            If cbDelComma.Checked Then
                import_csv_coma_headers()
            ElseIf cbDelPoint.Checked Then
                import_csv_point_headers()
            ElseIf cbDelSpace.Checked Then
                import_csv_space_headers()
            ElseIf cbDelTab.Checked Then
                import_csv_space_headers()
            ElseIf cbDelOther.Checked Then
                import_csv_other_headers()
            Else
                MsgBox("Select at least one delimiter", vbExclamation, "Import info")
            End If


        Catch ex As Exception
            MsgBox("Import cannot be performed" & vbNewLine & "Cause : " & ex.Message, vbCritical, "Import info")
        End Try

    End Sub

    ''' <summary>
    ''' Same dispatch as the CSV button but with the .txt loaders; tab and space share one loader,
    ''' which picks the tab delimiter itself.
    ''' </summary>
    Private Sub btnImportText_Click(sender As System.Object, e As System.EventArgs) Handles btnImportText.Click

        Try

            gbTable.Visible = False

            If cbDelComma.Checked Then
                import_txt_comma_header()
            ElseIf cbDelPoint.Checked Then
                import_txt_Header_point()
            ElseIf cbDelTab.Checked Then
                import_txt_space_header()
            ElseIf cbDelSpace.Checked Then
                import_txt_space_header()
            ElseIf cbDelOther.Checked Then
                import_txt_other_header()
            Else
                MsgBox("Select at least one delimiter", vbExclamation, "Import info")
            End If

        Catch ex As Exception
            MsgBox("Import cannot be performed" & vbNewLine & "Cause : " & ex.Message, vbCritical, "Import info")
        End Try

    End Sub

    ''' <summary>
    ''' Flow shared by every import_* loader: pick a file, parse it with import_data, bind the
    ''' result, style the grid, remember the path and show the table group box. On any failure the
    ''' group box stays hidden, because the button handler hid it first.
    ''' </summary>
    Private Sub import_csv_coma_headers()

        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Comma Separated File (*.csv)|*.csv", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            ' Returning here leaves the grid and the group box as they were, and the cursor
            ' unchanged.
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' Only dialog.FileName is read, so with Multiselect on just one of the selected files
            ' is loaded.
            Dim dtRSLocal As DataTable = import_data(dialog.FileName, True, ",", Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dtRSLocal

            ' Rebinding through a BindingSource lets the navigator bn1 move through the same
            ' DataTable that the grid shows.
            Dim bs As New BindingSource()
            bs.DataSource = dtRSLocal
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            ' Overwrites the value set by load_login_settings with the path of the file just
            ' loaded.
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            ' The group box holds the table-creation controls, so Create Table is reachable only
            ' after a preview has loaded.
            gbTable.Visible = True
            btnCreateTable.Visible = True

        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_csv_point_headers()

        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Comma Separated File (*.csv)|*.csv", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' Splits on every period, so a value such as 1.5 becomes the two fields 1 and 5 and
            ' takes up two columns.
            Dim dt1 As DataTable = import_data(dialog.FileName, True, ".", Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True

        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_csv_space_headers()

        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Comma Separated File (*.csv)|*.csv", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' One loader serves both boxes: vbTab when cbDelTab is checked, otherwise a single
            ' space, so two spaces in a row produce an empty field.
            Dim dt1 As DataTable = import_data(dialog.FileName, True, If(cbDelTab.Checked, vbTab, " "), Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_csv_other_headers()

        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Comma Separated File (*.csv)|*.csv", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' The text in txtCBOther is used whole as a multi-character delimiter, for example
            ' "||".
            Dim dt1 As DataTable = import_data(dialog.FileName, True, txtCBOther.Text, Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_txt_Header_point()

        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Text files (*.txt)|*.txt", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' Text files split on the period exactly as the CSV point loader does.
            Dim dt1 As DataTable = import_data(dialog.FileName, True, ".", Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_txt_comma_header()


        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Text files (*.txt)|*.txt", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            Dim dt1 As DataTable = import_data(dialog.FileName, True, ",", Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_txt_space_header()


        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Text files (*.txt)|*.txt", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' Same tab-or-space choice as import_csv_space_headers.
            Dim dt1 As DataTable = import_data(dialog.FileName, True, If(cbDelTab.Checked, vbTab, " "), Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1


            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub import_txt_other_header()


        Try

            Dim dialog As New OpenFileDialog() With { _
                .FileName = "", _
                .Filter = "Text files (*.txt)|*.txt", _
                .Multiselect = True, _
                .RestoreDirectory = True _
             }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            ' Uses the same free-text delimiter as import_csv_other_headers.
            Dim dt1 As DataTable = import_data(dialog.FileName, True, txtCBOther.Text, Convert.ToInt32(NumericUpDown1.Value))
            Me.dgv1Import.DataSource = dt1

            For Each objrowdgv As DataGridViewRow In dgv1Import.Rows
                If dgv1Import.RowCount > 0 Then
                    setrownumber(dgv1Import)
                End If
            Next

            Dim bs As New BindingSource()
            bs.DataSource = dt1
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully imported", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole file into one string, turns its first line into the columns, and turns lines
    ''' StartRow through the last non-empty line into rows. Fields are split on the exact delimiter
    ''' text with no quote handling, so "a,\"b,c\"" gives three fields. Every column is created as
    ''' String.
    ''' </summary>
    Public Function import_data(ByVal filename As String, ByVal header As Boolean, ByVal delimiter As String, ByVal StartRow As Integer) As DataTable

        Dim tbl As New DataTable()
        Dim col As Integer = 0
        Dim reader As New System.IO.StreamReader(filename)

        'read the contents of the file into a string
        Dim fileText As String = reader.ReadToEnd()
        reader.Close()

        'split the string into an array of strings with the 
        'new line characters, denoting the end of a row
        Dim lines() As String

        ' Lines must end with Environment.NewLine; on Windows a file that uses bare LF line
        ' endings comes back as a single line and yields a header with no data rows.
        lines = fileText.Split({System.Environment.NewLine}, StringSplitOptions.None)

        If lines.Count = -1 Then
            Exit Function
        End If

        ' The first line fixes the column count for the whole table, whether or not header is set.
        Dim firstRow As String() = {}
        Dim firstLine As String = lines(0)

        'split the string into an array of strings with the 
        'delimiter, denoting individual fields per record
        firstRow = firstLine.Split({delimiter}, StringSplitOptions.None)
        For Each headerItem As String In firstRow
            If header Then
                ' Header fields become column names, so a repeated header name makes Columns.Add
                ' throw and the whole import fails.
                tbl.Columns.Add(headerItem)
                tbl.Columns(col).Caption = headerItem
            Else
                tbl.Columns.Add(String.Format("Column{0}", col))
                tbl.Columns(col).Caption = String.Format("Column{0}", col + 1)
            End If
            col += 1
        Next

        If header Then
            For i As Integer = StartRow To lines.Count - If(lines.Last() = "", 2, 1)
                Dim dr As DataRow = tbl.NewRow()
                col = 0
                Dim RowItems As String() = {} 'To hold each record
                Dim LineRead As String = lines(i)
                RowItems = LineRead.Split({delimiter}, StringSplitOptions.None)
                For Each Item As String In RowItems
                    ' A line with more fields than the header throws here, when col passes the
                    ' last column; a line with fewer fields leaves its remaining cells DBNull.
                    dr(col) = Item
                    col += 1
                Next
                tbl.Rows.Add(dr)
            Next
        Else
            For i As Integer = StartRow To lines.Count - If(lines.Last() = "", 2, 1)
                Dim dr As DataRow = tbl.NewRow()
                col = 0
                Dim RowItems As String() = {} 'To hold each record
                Dim LineRead As String = lines(i)
                RowItems = LineRead.Split({delimiter}, StringSplitOptions.None)
                For Each Item As String In RowItems
                    dr(col) = Item
                    col += 1
                Next
                tbl.Rows.Add(dr)
            Next

            dset = New DataSet
            dset.Tables.Add(tbl)
        End If
        Return tbl

    End Function

    ''' <summary>
    ''' Forces the box to stay checked, which matches every loader passing True for header.
    ''' </summary>
    Private Sub cbHeaderImport_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbHeaderImport.CheckedChanged
        If cbHeaderImport.Checked = False Then
            cbHeaderImport.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Makes the delimiter boxes act like radio buttons. Unchecking another box raises its own
    ''' CheckedChanged, which does nothing when that box is unchecked, so the handlers do not loop.
    ''' </summary>
    Private Sub cbDelComma_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDelComma.CheckedChanged
        If cbDelComma.Checked = True Then
            cbDelPoint.Checked = False
            cbDelTab.Checked = False
            cbDelSpace.Checked = False
            cbDelOther.Checked = False
        End If
    End Sub

    Private Sub cbDelPoint_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDelPoint.CheckedChanged
        If cbDelPoint.Checked = True Then
            cbDelComma.Checked = False
            cbDelTab.Checked = False
            cbDelSpace.Checked = False
            cbDelOther.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Applies the grid styling from user settings and writes 1-based row numbers into the row
    ''' headers; it has to run after binding, because it numbers the rows that exist at that moment.
    ''' </summary>
    Private Sub setrownumber(ByVal dgv As DataGridView)

        Dim style As New DataGridViewCellStyle()
        style.BackColor = Color.Gainsboro
        style.Font = New Font("Verdana", 9, FontStyle.Bold)

        With dgv
            .ColumnHeadersDefaultCellStyle = style
            .AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells)
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
            .ColumnHeadersHeight = 30
            .ColumnHeadersBorderStyle = DataGridViewHeaderBorderStyle.Raised
            .GridColor = Color.Black
            .CellBorderStyle = My.Settings.BorderCell_User
            .BackgroundColor = Color.WhiteSmoke
            .DefaultCellStyle.SelectionBackColor = Color.Orange
            .DefaultCellStyle.SelectionForeColor = Color.White
            ' The zoom setting is stored as text and used as the font size; text that cannot be
            ' converted throws, and the loader's catch reports it.
            Dim value_zoom As Single = Convert.ToSingle(My.Settings.Str_Value_Zoom)
            .DefaultCellStyle.Font = New Font(My.Settings.Font_User, value_zoom, My.Settings.FontStyle_User)
            .DefaultCellStyle.ForeColor = My.Settings.FontColor_User


            .RowsDefaultCellStyle.BackColor = Color.Gainsboro
            .AlternatingRowsDefaultCellStyle.BackColor = Color.White
        End With

        ' Row headers show Index + 1, so the first data row reads "1".
        For Each Row As DataGridViewRow In dgv.Rows
            Row.HeaderCell.Value = (Row.Index + 1).ToString()
            Row.HeaderCell.ToolTipText = (Row.Index + 1).ToString()
        Next
    End Sub

    ''' <summary>
    ''' Checks in order: preview data present, a table name given, a valid name. Only then does the
    ''' timer start, so the timer is what runs both database steps.
    ''' </summary>
    Private Sub btnCreateTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateTable.Click
        Me.Cursor = Cursors.WaitCursor
        If Me.dgv1Import.Columns.Count = 0 Or Me.dgv1Import.Rows.Count = 0 Then
            MsgBox("No preview data has been imported", vbExclamation, "Data import")
            Me.Cursor = Cursors.Default
            Exit Sub
        ElseIf txtTableName.Text = "" Then
            MsgBox("Please select a table name!", vbExclamation, "Data import")
            Me.Cursor = Cursors.Default
            Exit Sub
        ElseIf Not Regex.IsMatch(txtTableName.Text, "^[A-Za-z][A-Za-z0-9_$#]*(\.[A-Za-z][A-Za-z0-9_$#]*)?$") Then
            MsgBox("Please enter a valid table name!", vbExclamation, "Data import")
            Me.Cursor = Cursors.Default
            Exit Sub
        Else
            Timerpb.Start()
        End If

    End Sub

    ''' <summary>
    ''' Each tick advances the bar and runs the step whose threshold it reaches; create and fill run
    ''' on the UI thread, so the form is blocked while they work.
    ''' </summary>
    Private Sub Timerpb_Tick(sender As System.Object, e As System.EventArgs) Handles Timerpb.Tick
        Me.Cursor = Cursors.WaitCursor
        ' Increment clamps at Maximum, so the value stops at 200 and cannot pass the last case.
        pbCreateTable.Increment(2)
        Me.pbCreateTable.UseWaitCursor = True
        Me.pbCreateTable.Minimum = 0
        Me.pbCreateTable.Maximum = 200
        pbCreateTable.Visible = True
        lblPbCreateTable.Visible = True
        PictureBox1.Visible = True

        ' The value starts at 0 and moves up by 2, so it passes through every even value and each
        ' case, all of them even, fires exactly once per run.
        Select Case pbCreateTable.Value
            Case 10
                lblPbCreateTable.Text = "Getting data from preview ... "
            Case 40
                lblPbCreateTable.Text = ""
            Case 60
                lblPbCreateTable.Text = "Creating table and columns ... "
            Case 90
                ' Reached on the 45th tick; a failure in create_table_schema stops the timer and
                ' sets the value to 0, so fill_table_schema is never reached.
                create_table_schema()
                lblPbCreateTable.Text = ""
            Case 120
                lblPbCreateTable.Text = "Updating content of table ... "
            Case 160
                lblPbCreateTable.Text = ""
            Case 190
                ' Reached on the 95th tick; the table must already exist, because the insert
                ' command is built from it.
                fill_table_schema()
                lblPbCreateTable.Text = "Finishing import ... "
            ' Resets the value to 0, so the next click starts the progress from the beginning.
            Case 200
                Timerpb.Stop()
                pbCreateTable.Visible = False
                pbCreateTable.Value = 0
                lblPbCreateTable.Visible = False
                PictureBox1.Visible = False
                MsgBox("Data have been imported to table '" & txtTableName.Text & "'", vbInformation, "Data import")
        End Select
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds a CREATE TABLE statement in mtxt1 from the grid's column headers and runs it. Because
    ''' every column is added as String, get_type receives "string" and each column becomes
    ''' varchar(750). The primary key column is chosen with NumericUpDown2.
    ''' </summary>
    Private Sub create_table_schema()

        Dim ds As New DataSet

        ds.Tables.Add()

        ' Columns.Add with only a name gives a String column, which fixes the SQL type chosen
        ' below.
        For j As Integer = 0 To dgv1Import.ColumnCount - 1
            ds.Tables(0).Columns.Add(dgv1Import.Columns(j).HeaderText)
        Next

        For p As Integer = 0 To dgv1Import.RowCount - 1
            Dim dr As DataRow = ds.Tables(0).NewRow()
            For r As Integer = 0 To dgv1Import.Columns.Count - 1
                dr(r) = dgv1Import.Rows(p).Cells(r).Value
            Next
            ds.Tables(0).Rows.Add(dr)
        Next

        Dim dt1 As DataTable = ds.Tables(0)
        Try
            ' Uses the connection string decrypted at load time, and the Using block closes the
            ' connection even when the statement fails.
            Using cnn As New OracleConnection(txthidecnn.Text)

                cnn.Open()
                mtxt1.Text = "Create table " & txtTableName.Text & " (" & vbNewLine

                For Each cl As DataColumn In dt1.Columns
                    ' Column names go straight into the SQL text, so any header that is not a
                    ' plain identifier, such as "First Name", aborts the create with this message.
                    If Not Regex.IsMatch(cl.ColumnName, "^[A-Za-z][A-Za-z0-9_$#]*$") Then
                        Throw New ArgumentException("Invalid column name '" & cl.ColumnName & "'")
                    End If
                    ' For a column named ID the line added is "ID varchar(750)," followed by a new
                    ' line.
                    mtxt1.Text &= (cl.ColumnName + " ") + get_type(cl.DataType.Name.ToLower) + "," & vbNewLine
                Next

                ' With NumericUpDown2 at 3 this uses column index 2. A value above the column
                ' count makes Columns() throw, and the catch below reports it.
                mtxt1.Text &= (" CONSTRAINT " & dt1.Columns(CInt(NumericUpDown2.Value - 1)).ColumnName & "_pk PRIMARY KEY (" + dt1.Columns(CInt(NumericUpDown2.Value - 1)).ColumnName + ")")
                Dim txt1 As String = mtxt1.Text
                Dim lastComma As Integer
                Dim lastParen As Integer
                lastComma = txt1.LastIndexOf(",")
                lastParen = txt1.LastIndexOf(")")
                If lastComma = -1 Then
                    If lastParen = -1 Then
                        mtxt1.Text &= ")"
                    End If
                Else
                    ' Only a comma after the last parenthesis trails; the one before CONSTRAINT stays.
                    If lastComma > lastParen Then mtxt1.Text = txt1.Remove(lastComma)
                    mtxt1.Text &= ")"
                End If

                Dim theline As String() = mtxt1.Text.Split(CChar(Environment.NewLine))
                Dim sqlText As String = Join(theline, Environment.NewLine)

                cmd = New OracleCommand(sqlText, cnn)
                ' DDL such as CREATE TABLE commits in Oracle as soon as it runs, so the table
                ' exists even if the later insert fails; this is why the fill step drops it on
                ' error.
                cmd.ExecuteNonQuery()

            End Using

        Catch ex As Exception
            ' Stopping the timer here is what keeps the fill step from running against a table
            ' that was never created.
            Timerpb.Stop()
            pbCreateTable.Visible = False
            pbCreateTable.Value = 0
            lblPbCreateTable.Visible = False
            PictureBox1.Visible = False
            MsgBox("Error creating table, please check this error: " & vbNewLine & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Data import")
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    ''' <summary>
    ''' Copies the grid rows into a new DataTable and inserts them through an OracleDataAdapter
    ''' whose INSERT command comes from a command builder. On any failure it drops the table created
    ''' by create_table_schema.
    ''' </summary>
    Private Sub fill_table_schema()

        Try

            Dim ds As New DataSet

            ds.Tables.Add()

            For j As Integer = 0 To dgv1Import.ColumnCount - 1
                ds.Tables(0).Columns.Add(dgv1Import.Columns(j).HeaderText)
            Next

            ' The bound stops one short of RowCount, so the grid's last row is not copied into the
            ' insert table.
            For p As Integer = 0 To dgv1Import.RowCount - 2
                Dim dr As DataRow = ds.Tables(0).NewRow()
                For r As Integer = 0 To dgv1Import.Columns.Count - 1
                    dr(r) = dgv1Import.Rows(p).Cells(r).Value
                Next
                ds.Tables(0).Rows.Add(dr)
            Next

            Dim dt1 As DataTable = ds.Tables(0)
            Using cnn As New OracleConnection(txthidecnn.Text)

                ' The builder takes the target table's columns from this SELECT; the DataTable
                ' columns are matched to them by name through the adapter's default mappings.
                cmd = New OracleCommand("SELECT * FROM " & txtTableName.Text, cnn)
                adap = New OracleDataAdapter(cmd)
                cmdb = New OracleCommandBuilder(adap)
                adap.InsertCommand = cmdb.GetInsertCommand()

                ' Rows added with Rows.Add are in the Added state, so Update runs the INSERT once
                ' for each row. The adapter opens and closes the closed connection itself.
                adap.Update(dt1)
            End Using

        Catch ex As Exception
            Timerpb.Stop()
            pbCreateTable.Visible = False
            pbCreateTable.Value = 0
            lblPbCreateTable.Visible = False
            PictureBox1.Visible = False
            MsgBox("Error importing table, please check this error: " & vbNewLine & ex.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Data import")
            ' Runs only after the create step succeeded, which is the only path into this method,
            ' so the named table is expected to exist.
            Using cnnrb As New OracleConnection(txthidecnn.Text)
                cnnrb.Open()
                cmd = New OracleCommand("Drop table " & txtTableName.Text, cnnrb)
                cmd.ExecuteNonQuery()
                MsgBox("Dropping created table, rolling back process", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Data import")
                Me.Cursor = Cursors.Default
            End Using
        End Try

    End Sub

    ''' <summary>
    ''' Maps a lowercase .NET type name to an SQL column type; any name not listed falls through to
    ''' "int".
    ''' </summary>
    Private Function get_type(ByVal type As String) As String

        Select Case type
            Case "decimal"
                type = "decimal(2, 18)"
            Case "string"
                type = "varchar(750)"
            Case "int32"
                type = "int"
            Case "int16"
                type = "smallint"
            Case "boolean"
                type = "bit"
            Case Else
                type = "int"
        End Select

        Return type

    End Function

    Private Sub cbDelTab_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDelTab.CheckedChanged
        If cbDelTab.Checked = True Then
            cbDelPoint.Checked = False
            cbDelComma.Checked = False
            cbDelSpace.Checked = False
            cbDelOther.Checked = False
        End If
    End Sub

    Private Sub cbDelSpace_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDelSpace.CheckedChanged
        If cbDelSpace.Checked = True Then
            cbDelPoint.Checked = False
            cbDelComma.Checked = False
            cbDelTab.Checked = False
            cbDelOther.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The free-text delimiter box is enabled only while Other is checked, so its text is editable
    ''' only while it is in use.
    ''' </summary>
    Private Sub cbDelOther_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles cbDelOther.CheckedChanged
        If cbDelOther.Checked = True Then
            txtCBOther.Enabled = True
            cbDelPoint.Checked = False
            cbDelComma.Checked = False
            cbDelSpace.Checked = False
            cbDelTab.Checked = False
        Else
            txtCBOther.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Loads an XML file into a DataSet and previews its first table, following the same binding
    ''' and styling steps as the delimited loaders.
    ''' </summary>
    Private Sub btnXML_Click(sender As System.Object, e As System.EventArgs) Handles btnXML.Click

        Try
            gbTable.Visible = False
            Dim dialog As New OpenFileDialog() With { _
             .FileName = "", _
            .Filter = "XML files (*.xml)|*.xml", _
            .Multiselect = True, _
            .RestoreDirectory = True _
            }
            If dialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                Return
            End If
            Me.Cursor = Cursors.AppStarting
            Dim dataSet As New DataSet()
            ' DTDs are skipped and no resolver is set, so the reader fetches no external DTD or
            ' entity while parsing.
            Dim settings As New XmlReaderSettings() With { _
                .DtdProcessing = DtdProcessing.Ignore, _
                .XmlResolver = Nothing _
            }
            Using xmlFileReader As XmlReader = XmlReader.Create(dialog.FileName, settings)
                dataSet.ReadXml(xmlFileReader)
            End Using
            ' Only the first table ReadXml infers is shown; XML that yields no table makes
            ' Tables(0) throw, and the catch reports it.
            dgv1Import.DataSource = dataSet.Tables(0)
            setrownumber(dgv1Import)
            Dim bs As New BindingSource()
            bs.DataSource = dataSet.Tables(0)
            bn1.BindingSource = bs
            Me.dgv1Import.DataSource = bs
            setrownumber(dgv1Import)
            txtTableFileName.Text = dialog.FileName
            MsgBox("Data preview has been successfully loaded", vbInformation, "Data import")
            Me.Cursor = Cursors.Default
            gbTable.Visible = True
            btnCreateTable.Visible = True
        Catch ex As Exception
            MsgBox("The file cannot be imported" & vbNewLine & "Cause : " & ex.Message)
            Me.Cursor = Cursors.Default
        End Try

    End Sub

End Class
