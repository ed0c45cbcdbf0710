Imports NORVEDEX

''' <summary>
''' Each test here changes program settings or the language file. xUnit calls Dispose after every
''' test, so the trial is reset to not started and English returns for the next test.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.Copy_Activated_Validation = False
        Settings.Day_Validation = 0
        Language("en")
    End Sub

    <Fact>
    Public Sub Start_goes_through_trial_and_sign_in_to_the_main_window()
        Dim main As frmSelectionPanel = Start()
        Assert.True(main.Visible)
        Assert.Equal("localhost", main.Tree1.Nodes(0).Text)
        Assert.Equal("norvedex", main.Tree1.Nodes(0).Nodes(0).Text)
        Finish()
    End Sub

    ''' <summary>
    ''' The stored start is long past, so the trial is over. The only modal window answered is
    ''' frmvalidate, and closing it ends the program, which leaves the main window disposed.
    ''' </summary>
    <Fact>
    Public Sub Start_ends_when_the_trial_form_is_closed_with_the_trial_over()
        Dim shown As New List(Of String)
        Settings.Day_Validation = 1
        Settings.Month_Validation = 1
        Settings.Year_Validation = 2000
        Dim main As frmSelectionPanel = NORVEDEX.My.MyProject.Forms.frmSelectionPanel
        Using New Answers(Sub(f)
                              shown.Add(f.Name)
                              f.Close()
                          End Sub)
            main.Show()
        End Using
        ' Lets the messages queued by the closing answer run before the window's state is checked.
        Application.DoEvents()
        Assert.Equal({"frmvalidate"}, shown)
        Assert.True(main.IsDisposed)
        ' Clears the default instance, so the next access through My.Forms makes a new main
        ' window.
        NORVEDEX.My.MyProject.Forms.frmSelectionPanel = Nothing
    End Sub

    ''' <summary>
    ''' The trial's start is kept as separate day, month and year settings, and the form reads them
    ''' when it is shown.
    ''' </summary>
    Private Function Trial(startedOn As Date) As frmvalidate
        Settings.Day_Validation = startedOn.Day
        Settings.Month_Validation = startedOn.Month
        Settings.Year_Validation = startedOn.Year
        Dim form As New frmvalidate()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub Trial_counts_thirty_days_from_its_first_start()
        ' Day_Validation 0 counts as never started: showing the form stores today's day and gives
        ' the full 30 days.
        Settings.Day_Validation = 0
        Dim form As New frmvalidate()
        form.Show()
        Assert.Equal("Remaining day(s) of trial : 30", form.lblRemainingDays.Text)
        Assert.Equal(Date.Today.Day, Settings.Day_Validation)
        form.Dispose()

        ' Started five days ago, so 30 - 5 = 25 days remain and the trial button stays enabled.
        form = Trial(Date.Today.AddDays(-5))
        Assert.Equal("Remaining day(s) of trial : 25", form.lblRemainingDays.Text)
        Assert.True(form.btnTrial.Enabled)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Trial_started_in_an_earlier_31_day_month_or_months_or_a_year_ago_is_over()
        ' Steps back month by month from the first of this month until it reaches the latest
        ' earlier month that has 31 days.
        Dim started As New Date(Date.Today.Year, Date.Today.Month, 1)
        Do
            started = started.AddMonths(-1)
        Loop Until Date.DaysInMonth(started.Year, started.Month) = 31
        Dim lastYear As Integer = Date.Today.Year - 1
        Dim month As Integer = Date.Today.Month
        ' The last day of the month three months back; the current month a year back, a day before and after today's.
        Dim threeMonthsBack As Date = New Date(Date.Today.Year, month, 1).AddMonths(-2).AddDays(-1)
        ' The two dates a year back sit one day on either side of today's day, kept inside the
        ' month. On the 1st, the earlier one is the 1st itself; on a month's last day, the later
        ' one stays on that last day.
        For Each startedOn As Date In {started, threeMonthsBack, New Date(lastYear, month, Math.Max(1, Date.Today.Day - 1)),
                                       New Date(lastYear, month, Math.Min(Date.DaysInMonth(lastYear, month), Date.Today.Day + 1))}
            Dim form As frmvalidate = Trial(startedOn)
            ' Every one of these starts counts as an ended trial: the label asks for a key and the
            ' trial button is disabled.
            Assert.Equal("Please provide a product key.", form.lblRemainingDays.Text)
            Assert.False(form.btnTrial.Enabled)
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Activation_warns_on_empty_and_unknown_keys_and_the_licence_server_refuses_a_listed_one()
        Dim form As frmvalidate = Trial(Date.Today)
        ' Four OK answers for four message boxes. The three clicks give three boxes, and the last
        ' key brings a second box from the licence server.
        Dim answers As New Answers(Answers.OK, Answers.OK, Answers.OK, Answers.OK)
        Using answers
            form.btnActive.PerformClick()
            form.txtProductKey.Text = "AAAA-0000-BBBB-1111"
            form.btnActive.PerformClick()
            form.txtProductKey.Text = "AZTQ-4562-OLDD-5498"
            form.btnActive.PerformClick()
        End Using
        Assert.Equal({"A product key must be provided", "The product key may be invalid.", "The product key may be valid"}, answers.Messages.Take(3))
        Assert.StartsWith("Error activating Product Key.", answers.Messages(3))
        ' A refused activation leaves the form usable and the activated setting false.
        Assert.True(form.btnActive.Enabled AndAlso form.btnTrial.Enabled AndAlso form.txtProductKey.Enabled)
        Assert.False(Settings.Copy_Activated_Validation)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Proxy_learn_more_and_issue_link_open_their_forms()
        Dim form As frmvalidate = Trial(Date.Today)
        Dim opened As New List(Of String)
        ' Records the type of each form that opens and closes it, so the next click can run.
        Dim note As Action(Of Form) = Sub(f)
                                          opened.Add(f.GetType().Name)
                                          f.Close()
                                      End Sub
        Using New Answers(note, note, note)
            form.btnProxy.PerformClick()
            Click(form.llKnowMore)
            Click(form.LinkLabel2)
        End Using
        Assert.Equal({"frmProxy", "frmActivationInfo", "frmEmail"}, opened)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Proxy_settings_are_kept_after_a_restart()
        Dim form As New frmProxy()
        form.Show()
        form.cbUseProxy.Checked = True
        form.txtProxy.Text = "proxy.localhost"
        form.txtPort.Text = "3128"
        form.btnSave.PerformClick()
        ' Reload drops the in-memory values and reads the saved ones again, so the assertions
        ' check what was actually stored.
        Settings.Reload()
        Assert.True(Settings.Proxy_Bool_FTP)
        Assert.Equal("proxy.localhost", Settings.Proxy_FTP.Address.Host)
        Assert.Equal("3128", Settings.ServerPort_Proxy)
        Assert.Equal(Drawing.Color.Black, Settings.FontColor_User)
    End Sub

    ''' <summary>
    ''' Decrypts the stored main connection string with the program's own table_update.Decrypt, so
    ''' tests can compare it with plain text.
    ''' </summary>
    Private Function Decrypted() As String
        Return New table_update().Decrypt(Settings.Login_Main_Cnn, "ENCRYPTION_KEY_PLACEHOLDER")
    End Function

    <Fact>
    Public Sub Sign_in_as_SQL_user_keeps_the_encrypted_session()
        Dim form As New frmlogin()
        form.Show()
        SignIn(form)
        Assert.Equal(DialogResult.OK, form.DialogResult)
        ' The stored connection string is exactly Cnn, built from the server, user and password
        ' typed in.
        Assert.Equal(Cnn, Decrypted())
        Assert.Equal("localhost", Settings.NoLogin_Server)
        Assert.Equal("norvedex", Settings.NoLogin_Database)
        Assert.Equal("norvedex", Settings.NoLogin_User)
        Assert.Contains("norvedex", form.cboDatabase.Items.Cast(Of Object).Select(Function(o) o.ToString()))
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Sign_in_as_Windows_user_uses_the_operating_system_user()
        Dim form As New frmlogin()
        form.Show()
        form.ch1.Checked = True
        ' Checking ch1 (Windows user) disables the password box.
        Assert.False(form.txtPassword.Enabled)
        form.btnVa.PerformClick()
        Assert.Equal(DialogResult.OK, form.DialogResult)
        ' With Windows sign-in, the stored string names only the server and integrated security,
        ' with no user or password.
        Assert.Equal("Data source= localhost; Integrated Security=TRUE", Decrypted())
        Assert.Equal(Environment.UserName, Settings.NoLogin_User)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Wrong_password_shows_the_refusal_and_stores_nothing()
        ' A marker value shows whether a failed sign-in overwrites the stored connection.
        Settings.Login_Main_Cnn = "kept"
        Dim form As New frmlogin()
        form.Show()
        form.txtUser.Text = "norvedex"
        form.txtPassword.Text = "wrong"
        Dim answers As New Answers(Answers.OK)
        Using answers
            form.btnVa.PerformClick()
        End Using
        Assert.Contains("Access denied", answers.Messages.Single())
        Assert.Equal("kept", Settings.Login_Main_Cnn)
        Assert.NotEqual(DialogResult.OK, form.DialogResult)
        form.Dispose()
    End Sub

    <Fact>
    Public Sub Spanish_captions_when_the_language_file_says_es()
        ' The language file is read as each form is shown, so the captions follow whatever the
        ' file says at that moment.
        Language("es")
        Dim login As New frmlogin()
        login.Show()
        Assert.Equal("Conexión", login.Text)
        Assert.Equal("Usuario SQL", login.ch2.Text)
        Dim message As New frmMsg()
        message.Show()
        Assert.Equal("Información sobre actualizaciones", message.Text)
        login.Dispose()
        message.Dispose()
        Language("en")
        login = New frmlogin()
        login.Show()
        Assert.Equal("Connection", login.Text)
        login.Dispose()
    End Sub
End Class
