' Runs the activation and trial window. On load it reads the first network adapter's physical
' address, reads the stored settings and works out how many of the 30 trial days remain. On
' activation it matches the typed key against a fixed list, then passes the key and a count from
' Pc_Count through a chain of Validation calls. My.Settings is the shared state: the activation
' flag, stored key, trial start date and remaining days are written there and read again on the
' next load. A disabled btnActive marks a matched key, and a disabled btnTrial marks a locked
' trial, which makes closing the form end the thread.
Imports System.Net.NetworkInformation


Public Class frmvalidate
    ''' <summary>
    ''' Physical address of the first network interface, filled in by the Load handler and passed to
    ''' the Validation calls that take a PC argument.
    ''' </summary>
    Dim pc As String = String.Empty
    ''' <summary>
    ''' Keys accepted by btnActive_Click; each entry must also have a case in Pc_Count, or the count
    ''' lookup for it has no number to return.
    ''' </summary>
    Dim keys() As String = {"AZTQ-4562-OLDD-5498", "MPOK-8512-OELG-5467", "GHEL-6582-DTAN-9864", "FAVB-6389-LDTW-9862", "XBND-5685-DTLW-7854", "AGBX-5133-AGFY-9102", "AZER-9855-JUID-6542", "AKAS-8512-GWAW-2310", "DFCD-9652-EQDA-9652", "FAVB-6986-DAEQ-2587", "ASSD-9856-OPIJ-7545", "POMA-8756-KHEU-9875"}
    Dim username As String = String.Empty
    Dim i As Integer = 0

    ''' <summary>
    ''' When the trial is locked or an activation is under way, btnTrial is disabled and closing the
    ''' window ends the thread's message loop instead of letting the app go on; with btnTrial
    ''' enabled the form simply closes.
    ''' </summary>
    Private Sub frm_closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If btnTrial.Enabled = False Then
            Application.ExitThread()
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim target As String = "http://www.vendor.example/p/pricing.html"
        Process.Start(target)
    End Sub

    ''' <summary>
    ''' The caption "Change Key" is set only by the Load handler on an activated copy, so this
    ''' branch separates changing an activated key from continuing the trial.
    ''' </summary>
    Private Sub btnTrial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTrial.Click
        Dim result2 As DialogResult

        If btnTrial.Text = "Change Key" Then
            result2 = MessageBox.Show("This product is already activated. Do you want to proceed to change the product key?", "Activation Product", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If result2 = DialogResult.Yes Then
                txtProductKey.Enabled = True
                ' Clearing the flag before saving means the timer tick and the next load both
                ' treat the copy as not activated.
                My.Settings.Copy_Activated_Validation = False


                My.Settings.Save()
                btnActive.Enabled = True
                Me.Hide()
                ' A 300 ms one-shot timer lets this instance hide first; tmr1_Tick then opens a
                ' new instance of this form modally.
                tmr1.Interval = 300
                tmr1.Start()

            End If
        Else
            ' Continuing the trial just closes; btnTrial is enabled here, so frm_closing does not
            ' end the thread.
            Close()
        End If

    End Sub

    Private Sub btnActive_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActive.Click

        If txtProductKey.Text = "" Then
            MessageBox.Show("A product key must be provided", "Product Activation Info", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' A match disables btnActive, and the check after the loop relies on that state rather
        ' than on a separate flag. No match leaves btnActive enabled, which leads to the "may be
        ' invalid" message.
        For Each ky As String In keys
            If ky <> txtProductKey.Text Then
                Continue For
            End If

            If ky = txtProductKey.Text Then
                btnActive.Enabled = False
                btnTrial.Enabled = False
                txtProductKey.Enabled = False
                btnBuyLicense.Enabled = False
                btnProxy.Enabled = False

                pb1.Style = ProgressBarStyle.Marquee
                pb1.MarqueeAnimationSpeed = 30
                lblRemainingDays.Text = "Product Activation in progress ..."
                MessageBox.Show("The product key may be valid", "Product Activation Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' The key is stored before the Validation calls, so it is kept even if a later
                ' step fails.
                My.Settings.Product_Key_Validation = txtProductKey.Text
                Threading.Thread.Sleep(200)
                Exit For
            End If
        Next

        If btnActive.Enabled = False Then
            ' Every Validation call gets Pc_Count - 1. For a key whose case gives 5, the value
            ' passed is 4, and that same 4 is shown as the remaining activations on the
            ' first-activation path.
            If Validation.file_local(Pc_Count(txtProductKey.Text) - 1, txtProductKey.Text) = True Then
                ' DetectDirectory returning False leads to the create-directory and create-file
                ' path. Returning True leads to the PC-name check against pc.
                If Validation.DetectDirectory(txtProductKey.Text) = False Then
                    If Validation.CreateDirectory(txtProductKey.Text) = True Then
                        If Validation.CreateFile(Pc_Count(txtProductKey.Text) - 1, txtProductKey.Text) = True Then
                            If Validation.delete_local(Pc_Count(txtProductKey.Text) - 1) = True Then
                                MessageBox.Show("Congratulations! The product is activated." & vbNewLine & "Remainig Activation: " & Pc_Count(txtProductKey.Text) - 1, "Activation Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                                My.Settings.Copy_Activated_Validation = True
                                My.Settings.Save()
                                btnTrial.Enabled = True
                                Me.Hide()
                            End If
                        End If
                    Else
                        ' When CreateDirectory fails, delete_local still runs first, and only its
                        ' True result shows the error and re-enables the controls.
                        If Validation.delete_local(Pc_Count(txtProductKey.Text) - 1) = True Then
                            MessageBox.Show("Server cannot be reached. Try to use Proxy Settings", "Product Activation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            disable_activation()
                        End If
                    End If
                ElseIf Validation.DetectPCName(Pc_Count(txtProductKey.Text) - 1, txtProductKey.Text, pc) = False Then
                    If Validation.CountLActivationServer(Pc_Count(txtProductKey.Text) - 1, txtProductKey.Text, Pc_Count(txtProductKey.Text), txtProductKey.Text, pc) = True Then

                        ' This message shows the stored Remaing_Activation_Validation setting, not
                        ' the value computed from Pc_Count.
                        MessageBox.Show("Congratulations! The product is activated." & vbNewLine & "Remainig Activation: " & My.Settings.Remaing_Activation_Validation, "Activation Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        My.Settings.Copy_Activated_Validation = True
                        My.Settings.Save()
                        btnTrial.Enabled = True
                        ' The activation flag is saved before delete_local, so a False result here
                        ' leaves the copy activated but keeps the form visible.
                        If Validation.delete_local(Pc_Count(txtProductKey.Text) - 1) = True Then
                            Me.Hide()
                        End If
                    Else
                        disable_activation()
                    End If
                Else
                    MessageBox.Show("Congratulations! The product is activated again.", "Activation Info", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    My.Settings.Copy_Activated_Validation = True
                    My.Settings.Save()
                    btnTrial.Enabled = True
                    If Validation.delete_local(Pc_Count(txtProductKey.Text) - 1) = True Then
                        Me.Hide()
                    End If
                End If
            Else
                MessageBox.Show("Error activating Product Key." & vbNewLine & " Please contact us at: sales@vendor.example", "Activation Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                disable_activation()
            End If
        Else
            MessageBox.Show("The product key may be invalid.", "Product Activation", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

    End Sub

    ''' <summary>
    ''' Puts the controls back in their trial state after a failed activation. The bar and label
    ''' show the last Remaining_Days_Validation stored by the Load handler.
    ''' </summary>
    Private Sub disable_activation()
        btnActive.Enabled = True
        btnTrial.Enabled = True
        txtProductKey.Enabled = True
        btnBuyLicense.Enabled = True
        btnProxy.Enabled = True

        pb1.Style = ProgressBarStyle.Blocks
        ' Maximum is set before Value because a ProgressBar rejects a Value above its Maximum.
        pb1.Maximum = 30
        pb1.Value = My.Settings.Remaining_Days_Validation
        lblRemainingDays.Text = "Remaining day(s) of trial: " & My.Settings.Remaining_Days_Validation
    End Sub

    ''' <summary>
    ''' Maps each key to a count: two keys each for 5, 10, 20, 30, 40 and 50. The count is assigned
    ''' to the String parameter and converted back to Integer on return, which relies on implicit
    ''' conversion.
    ''' </summary>
    Private Function Pc_Count(key As String) As Integer
        Select Case key
            Case "AZTQ-4562-OLDD-5498"
                key = 5
            Case "AZER-9855-JUID-6542"
                key = 5
            Case "MPOK-8512-OELG-5467"
                key = 10
            Case "AKAS-8512-GWAW-2310"
                key = 10
            Case "GHEL-6582-DTAN-9864"
                key = 20
            Case "DFCD-9652-EQDA-9652"
                key = 20
            Case "FAVB-6389-LDTW-9862"
                key = 30
            Case "FAVB-6986-DAEQ-2587"
                key = 30
            Case "XBND-5685-DTLW-7854"
                key = 40
            Case "ASSD-9856-OPIJ-7545"
                key = 40
            Case "AGBX-5133-AGFY-9102"
                key = 50
            Case "POMA-8756-KHEU-9875"
                key = 50

        End Select
        Return key
    End Function

    Private Sub frmvalidate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cursor = Cursors.Default

        Dim RemainingDays As Integer = 0
        Dim actualDay As Integer
        Dim DaysInMonth As Integer = 0
        Dim daysOfUse As Integer = 0
        Dim remainingdays_disabled As Integer = 0

        Dim nics() As NetworkInterface
        nics = NetworkInterface.GetAllNetworkInterfaces()
        ' Only the first interface in the returned array is used, so pc depends on the order in
        ' which the system lists the adapters.
        pc = nics(0).GetPhysicalAddress().ToString()

        ' When Validation reports the grace period for this pc, the trial is locked. The method
        ' exits early only if delete_local returns True; otherwise it goes on to the activated and
        ' trial checks below.
        If Validation.GracePeriod_PC(pc, "PeriodGrace") = True Then
            btnTrial.Enabled = False
            lblRemainingDays.Text = "Please provide a product key."
            lblRemainingDays.ForeColor = Color.Red
            btnTrial.Enabled = False
            pb1.Value = 0

            If Validation.delete_local("PeriodGrace") = True Then
                Exit Sub
            End If
        End If

        ' An activated copy skips all date arithmetic, fills the bar and offers "Change Key" in
        ' place of the trial button.
        If My.Settings.Copy_Activated_Validation = True Then
            lblRemainingDays.Text = "This product is activated"
            lblRemainingDays.Font = New Font("Consolas", 15)
            lblRemainingDays.ForeColor = Color.OliveDrab
            pb1.Maximum = 30
            pb1.Value = 30
            pb1.Enabled = False
            btnActive.Enabled = False
            txtProductKey.Enabled = False
            txtProductKey.Text = My.Settings.Product_Key_Validation
            btnTrial.Text = "Change Key"
        Else

            ' A stored day of 0 means no trial start is recorded yet, so today's date becomes the
            ' start, once, and is saved.
            If My.Settings.Day_Validation = 0 Then
                My.Settings.Day_Validation = DateTime.Now.Day
                My.Settings.Month_Validation = DateTime.Now.Month
                My.Settings.Year_Validation = DateTime.Now.Year
                My.Settings.Save()
            End If

            DaysInMonth = DateTime.DaysInMonth(My.Settings.Year_Validation, My.Settings.Month_Validation)
            actualDay = DateTime.Now.Day
            ' Example: a start on day 20 of a 31-day month gives daysOfUse = 31 - 20 = 11 and
            ' remainingdays_disabled = 30 - 11 = 19, the first day of a later month on which the
            ' trial counts as over.
            daysOfUse = DaysInMonth - My.Settings.Day_Validation
            remainingdays_disabled = 30 - daysOfUse
            pb1.Value = 30
            pb1.Maximum = 30
            pb1.Minimum = 0
            ' In the month after the start month, only the current day is compared. With the example
            ' above, the trial ends on day 19 and on day 5 it shows 19 - 5 = 14. Any later month, or
            ' the start month of a later year, is over once 30 days have passed since the start.
            If DateTime.Now.Month <> My.Settings.Month_Validation Or DateTime.Now.Year <> My.Settings.Year_Validation Then
                If actualDay >= remainingdays_disabled Or DateDiff(DateInterval.Day, DateSerial(My.Settings.Year_Validation, My.Settings.Month_Validation, My.Settings.Day_Validation), DateTime.Today) >= 30 Then 'Mes Actual > ayer
                    RemainingDays = 0

                    If RemainingDays = 0 Then
                        btnTrial.Enabled = False
                        lblRemainingDays.Text = "Please provide a product key."
                        lblRemainingDays.ForeColor = Color.Red
                    End If
                Else
                    ' Here actualDay is below remainingdays_disabled, so the result is at least 1.
                    RemainingDays = remainingdays_disabled - actualDay

                    lblRemainingDays.Text = "Remaining day(s) of trial : " & RemainingDays
                    If RemainingDays <= 0 Then
                        RemainingDays = 0

                    End If

                    pb1.Value = RemainingDays
                    ' The stored value is what disable_activation shows after a failed activation.
                    My.Settings.Remaining_Days_Validation = RemainingDays
                    If RemainingDays = 0 Then
                        btnTrial.Enabled = False
                        lblRemainingDays.Text = "Please provide a product key."
                        lblRemainingDays.ForeColor = Color.Red

                        ' When the trial first reaches zero and no grace record exists for this
                        ' pc, three Validation steps run in order, each only if the previous one
                        ' returned True.
                        If Validation.GracePeriod_PC(pc, "PeriodGrace") = False Then
                            If Validation.file_local_Grace("PeriodGrace") = True Then
                                If Validation.AppendDataFTP_Grace("PeriodGrace") = True Then

                                    If Validation.delete_local("PeriodGrace") = True Then
                                        btnTrial.Enabled = False

                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Else

                ' In the start month, a day before the start day changes nothing, so the bar keeps
                ' the 30 set above.
                If actualDay >= My.Settings.Day_Validation Then
                    ' Example: start day 20 of a 31-day month and today day 25 give 31 - 25 + 19 =
                    ' 25, which is 30 minus the 5 days elapsed. On the start day itself the result
                    ' is 30.
                    RemainingDays = DaysInMonth - actualDay + remainingdays_disabled

                    lblRemainingDays.Text = "Remaining day(s) of trial : " & RemainingDays
                    If RemainingDays <= 0 Then
                        RemainingDays = 0
                    End If
                    pb1.Value = RemainingDays
                    My.Settings.Remaining_Days_Validation = RemainingDays
                    If RemainingDays = 0 Then
                        btnTrial.Enabled = False
                        lblRemainingDays.Text = "Please provide a product key."
                        lblRemainingDays.ForeColor = Color.Red


                        If Validation.GracePeriod_PC(pc, "PeriodGrace") = False Then
                            If Validation.file_local_Grace("PeriodGrace") = True Then
                                If Validation.AppendDataFTP_Grace("PeriodGrace") = True Then
                                    If Validation.delete_local("PeriodGrace") = True Then
                                        btnTrial.Enabled = False
                                    End If
                                End If
                            End If
                        End If

                    End If
                End If
            End If
        End If

    End Sub

    Private Sub ll2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Dim p As New frmProxy()
        p.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Stopping first makes the timer fire once per start. A new form opens when a grace record is
    ''' found or when the copy is not activated. An activated copy without a grace record stays
    ''' hidden.
    ''' </summary>
    Private Sub tmr1_Tick(sender As Object, e As EventArgs) Handles tmr1.Tick
        tmr1.Stop()
        If Validation.GracePeriod_PC(pc, "PeriodGrace") = True Then
            MessageBox.Show("Grace period has finished. A product key must be provided to continue")

            ' The new instance runs its own Load handler, so it rebuilds the trial or activation
            ' state from the saved settings.
            Dim ventana1 = New frmvalidate
            ventana1.ShowDialog()
        Else
            If My.Settings.Copy_Activated_Validation = False Then
                Dim ventana1 = New frmvalidate
                ventana1.ShowDialog()
            End If
        End If

    End Sub

    Private Sub llKnowMore_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llKnowMore.LinkClicked
        Dim p As New frmActivationInfo()

        p.ShowDialog(Me)
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Dim p As New frmEmail()
        p.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Opens the pricing page through the shell, which uses the default browser.
    ''' </summary>
    Private Sub btnBuyLicense_Click(sender As Object, e As EventArgs) Handles btnBuyLicense.Click
        Dim target As String = "http://www.vendor.example/Pricing/"
        Process.Start(target)
    End Sub

    Private Sub btnProxy_Click(sender As Object, e As EventArgs) Handles btnProxy.Click
        Dim p As New frmProxy()
        p.ShowDialog(Me)
    End Sub


End Class
