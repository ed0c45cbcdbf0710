Imports System.Reflection
Imports NORVEDEX

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The stand-in's database as the test user sees it, and the program's settings.</summary>
Friend Module Db
    Public Const Cnn As String = "Data source= localhost; user id= norvedex; password= norvedex; Integrated Security=FALSE"

    Public ReadOnly Property Settings As NORVEDEX.My.MySettings
        Get
            Return NORVEDEX.My.MySettings.Default
        End Get
    End Property

    Public Sub Exec(ParamArray statements() As String)
        Using connection As New OracleConnection(Cnn)
            connection.Open()
            For Each statement As String In statements
                Call New OracleCommand(statement, connection).ExecuteNonQuery()
            Next
        End Using
    End Sub

    Public Function Scalar(sql As String) As Object
        Using connection As New OracleConnection(Cnn)
            connection.Open()
            Return New OracleCommand(sql, connection).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Drops the named tables if they are there.</summary>
    Public Sub Drop(ParamArray tables() As String)
        For Each table As String In tables
            Exec("DROP TABLE IF EXISTS " & table)
        Next
    End Sub

    ''' <summary>
    ''' Runs a call and then waits until MariaDB holds no more sessions of the test user and of the
    ''' operating-system user than before it: fails if the call leaves a connection open.
    ''' </summary>
    Public Sub Closes(work As Action)
        Using watcher As New OracleConnection(Cnn)
            watcher.Open()
            Dim sessions As New OracleCommand("SELECT COUNT(*) FROM information_schema.PROCESSLIST WHERE USER IN ('norvedex', :osuser)", watcher)
            sessions.Parameters.Add(New OracleParameter("osuser", Environment.UserName))
            ' Connections that earlier work left to the collector are closed first.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            Threading.Thread.Sleep(100)
            Dim before As Long = Convert.ToInt64(sessions.ExecuteScalar())
            work()
            Dim deadline As Date = Date.Now.AddSeconds(1)
            Do While Convert.ToInt64(sessions.ExecuteScalar()) > before AndAlso Date.Now < deadline
                Threading.Thread.Sleep(20)
            Loop
            Assert.True(Convert.ToInt64(sessions.ExecuteScalar()) <= before, "a connection was left open")
        End Using
    End Sub

    ''' <summary>The language file that the program reads from its working folder.</summary>
    Public Sub Language(code As String)
        IO.File.WriteAllText(IO.Path.Combine("My settings", "lng.txt"), code & vbNewLine)
    End Sub

    ''' <summary>
    ''' The main window as the program starts it: behind the trial form (Try) and the sign-in (SQL user).
    ''' </summary>
    Public Function Start() As frmSelectionPanel
        Settings.Copy_Activated_Validation = False
        Settings.Day_Validation = 0
        Dim main As frmSelectionPanel = NORVEDEX.My.MyProject.Forms.frmSelectionPanel
        Using New Answers(Sub(f) CType(f, frmvalidate).btnTrial.PerformClick(), AddressOf SignIn)
            main.Show()
        End Using
        Return main
    End Function

    Public Sub SignIn(f As Form)
        With CType(f, frmlogin)
            .txtUser.Text = "norvedex"
            .txtPassword.Text = "norvedex"
            .cboDatabase.Text = "norvedex"
            .btnVa.PerformClick()
        End With
    End Sub

    ''' <summary>Closes the main window, so that the next Start begins afresh.</summary>
    Public Sub Finish()
        NORVEDEX.My.MyProject.Forms.frmSelectionPanel.Close()
        NORVEDEX.My.MyProject.Forms.frmSelectionPanel = Nothing
        Settings.DataTable_value = Nothing
    End Sub

    ''' <summary>Opens a table from the main window's tree, as a user clicks it.</summary>
    Public Function Open(main As frmSelectionPanel, table As String) As DataGridView
        main.btnRefreshDatabase.PerformClick()
        main.Tree1.SelectedNode = main.Tree1.Nodes(0).Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = table)
        Return CType(main.tcTables.TabPages(0).Controls(0), DataGridView)
    End Function
End Module

''' <summary>
''' Answers, in order, the modal windows that a job opens while it runs (message boxes included, whose
''' texts are kept in Messages); each answer clicks or closes the window it is handed.
''' </summary>
Friend Class Answers
    Implements IDisposable

    Private ReadOnly Pending As New Queue(Of Action(Of Form))
    Private ReadOnly Clock As New Timer With {.Interval = 50}
    Private Handled As New List(Of Form)
    Public ReadOnly Messages As New List(Of String)

    Public Sub New(ParamArray answers() As Action(Of Form))
        For Each answer As Action(Of Form) In answers
            Pending.Enqueue(answer)
        Next
        AddHandler Clock.Tick, AddressOf Answer
        Clock.Start()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        Dim top As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Visible AndAlso (f.Modal OrElse f.Owner IsNot Nothing))
        If top Is Nothing OrElse Handled.Contains(top) OrElse Pending.Count = 0 Then Return
        Handled.Add(top)
        Dim text As FieldInfo = top.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
        If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(top)))
        ' Run from the message loop, so that the clock goes on answering the windows the answer opens.
        top.BeginInvoke(Pending.Dequeue(), top)
    End Sub

    ''' <summary>An answer that presses a message box's button.</summary>
    Public Shared Function Press(caption As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = caption).PerformClick()
    End Function

    Public Shared ReadOnly Property OK As Action(Of Form) = Press("OK")

    Public Sub Dispose() Implements IDisposable.Dispose
        Clock.Stop()
        Clock.Dispose()
        Assert.Empty(Pending)
    End Sub
End Class

Friend Module Links
    ''' <summary>Clicks a link label as a user does.</summary>
    Public Sub Click(link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    ''' <summary>Clicks an item of a checked list box as a user does with the mouse.</summary>
    Public Sub Click(list As CheckedListBox, index As Integer)
        Dim spot As Drawing.Rectangle = list.GetItemRectangle(index)
        Dim press As New MouseEventArgs(MouseButtons.Left, 1, spot.X + 20, spot.Y + spot.Height \ 2, 0)
        For Each name As String In {"OnMouseDown", "OnMouseUp", "OnClick", "OnMouseClick"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, {If(name = "OnClick", EventArgs.Empty, press)})
        Next
    End Sub
End Module

Friend Module Files
    ''' <summary>An answer to an open-file dialog: types the path and presses Open.</summary>
    Public Function Choose(path As String) As Action(Of Form)
        Return Sub(f)
                   Dim all As New List(Of Control)
                   Dim walk As Action(Of Control) = Sub(c)
                                                        all.Add(c)
                                                        For Each child As Control In c.Controls
                                                            walk(child)
                                                        Next
                                                    End Sub
                   walk(f)
                   all.OfType(Of ComboBox).First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   all.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Writes a file for an import and returns its path.</summary>
    Public Function Made(name As String, ParamArray lines() As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name)
        IO.File.WriteAllText(path, String.Join(Environment.NewLine, lines) & Environment.NewLine)
        Return path
    End Function
End Module
