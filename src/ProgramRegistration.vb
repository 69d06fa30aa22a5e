''' <summary>
''' Tracks a 30-day evaluation period and lets the user continue the trial, cancel, or enter a
''' registration name and number. On load, the trial state is read from the per-user settings store
''' through GetSetting. The days left are then recomputed from the stored start date, and a clock
''' set back before the last start moves a three-stage warning counter forward. The updated state is
''' written back with SaveSetting. The private fields carry this state between the load handler, the
''' button handlers and the closing handler, and vTimeLeft also tells the closing handler whether to
''' exit the whole application.
''' </summary>
Public Class ProgramRegistration

    ''' <summary>
    ''' Warning stage for backward clock changes: 1 means none seen yet, 2 and 3 follow the first
    ''' and second warnings, and at 3 the next detection ends the trial.
    ''' </summary>
    Private vIntTime As Integer = 1
    ''' <summary>
    ''' Time of the previous load; a later load that finds this value in the future treats the clock
    ''' as moved back.
    ''' </summary>
    Private vLastStart As DateTime = Now
    Private vStartDate As DateTime = Now
    ''' <summary>
    ''' Days of trial remaining, clamped to 0 through 30 on load; 0 means expired and makes closing
    ''' the form exit the application.
    ''' </summary>
    Private vTimeLeft As Long = 30
    ''' <summary>
    ''' Number of loads, incremented once per form load.
    ''' </summary>
    Private vAppUsed As Long = 0

    ''' <summary>
    ''' Closing with no trial time left ends the whole application, so cancelling or an expired
    ''' trial exits. Continuing the free trial, or a successful registration that sets vTimeLeft to
    ''' 1, only closes this form.
    ''' </summary>
    Private Sub ProgramRegistration_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If vTimeLeft = 0 Then Application.Exit()
    End Sub

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each stored value replaces its field default only when present. On first run every key
        ' is empty, so the start date stays at the current time and the trial begins now. The
        ' stored strings are converted implicitly to the field types.
        If GetSetting(My.Application.Info.Title, "Settings", "IntTime") <> "" Then vIntTime = GetSetting(My.Application.Info.Title, "Settings", "IntTime")
        If GetSetting(My.Application.Info.Title, "Settings", "LastStart") <> "" Then vLastStart = GetSetting(My.Application.Info.Title, "Settings", "LastStart")
        If GetSetting(My.Application.Info.Title, "Settings", "StartDate") <> "" Then vStartDate = GetSetting(My.Application.Info.Title, "Settings", "StartDate")
        If GetSetting(My.Application.Info.Title, "Settings", "TimeLeft") <> "" Then vTimeLeft = GetSetting(My.Application.Info.Title, "Settings", "TimeLeft")
        If GetSetting(My.Application.Info.Title, "Settings", "AppUsed") <> "" Then vAppUsed = GetSetting(My.Application.Info.Title, "Settings", "AppUsed")

        If GetSetting(My.Application.Info.Title, "Settings", "RegistrationName") <> "" Then NameTextBox.Text = GetSetting(My.Application.Info.Title, "Settings", "RegistrationName")
        If GetSetting(My.Application.Info.Title, "Settings", "RegistrationNumber") <> "" Then RegistrationTextBox.Text = GetSetting(My.Application.Info.Title, "Settings", "RegistrationNumber")

        ' Recomputed only while time remains, so once expired it stays 0 whatever the date.
        ' Example: a start date 12 days ago gives 30 - 12 = 18; 40 days ago gives -10, clamped to
        ' 0; a start date in the future gives more than 30, clamped to 30.
        If vTimeLeft > 0 Then
            vTimeLeft = 30 - DateDiff(DateInterval.Day, vStartDate, Now)
            If vTimeLeft < 0 Then vTimeLeft = 0
            If vTimeLeft > 30 Then vTimeLeft = 30
        End If

        ' When this marker file is present, the trial expires regardless of the stored settings;
        ' the file is written further down once the trial has ended.
        If IO.File.Exists("C:\regopt.dat") = True Then vTimeLeft = 0

        vAppUsed = vAppUsed + 1

        StartDateLabel.Text = vStartDate
        DateTodayLabel.Text = Now
        AppUsedLabel.Text = vAppUsed

        DaysLeftProgressBar.Maximum = 30
        ' The bar shows days used, and the guard keeps its Value inside the 0 to 30 range set just
        ' above, because an out-of-range Value throws.
        If (30 - vTimeLeft) >= 0 And (30 - vTimeLeft) <= 30 Then
            DaysLeftProgressBar.Value = 30 - vTimeLeft
        End If

        ' Only values above 1 take the plural form, so both 1 and 0 use the singular.
        If vLanguage = "Portuguese" Then
            If vTimeLeft > 1 Then
                DaysLeftLabel.Text = vTimeLeft & " dias"
            Else
                DaysLeftLabel.Text = vTimeLeft & " dia"
            End If
        Else
            If vTimeLeft > 1 Then
                DaysLeftLabel.Text = vTimeLeft & " days"
            Else
                DaysLeftLabel.Text = vTimeLeft & " day"
            End If
        End If

        ' A previous start later than now means the clock is behind the last run. Each such load
        ' advances vIntTime one stage, and the third detection sets vTimeLeft to 0.
        If vLastStart > Now And vTimeLeft > 0 Then

            If vLanguage = "Portuguese" Then

                If vIntTime = 1 Then
                    MsgBox("O ScS detectou que você alterou a data do sistema para uma data anterior." & _
                       " Como este programa foi construído com segurança, o programa só vai funcionar até o próximo aviso de alteração da data do sistema.", MsgBoxStyle.Exclamation, "Data do sistema foi alterada")
                    vIntTime = 2
                ElseIf vIntTime = 2 Then
                    MsgBox("O ScS detectou que você alterou a data do sistema para uma data anterior." & _
                    " Como este é o segundo aviso, o programa só vai funcionar até a próxima vez que você alterar a data do sistema.", MsgBoxStyle.Exclamation, "Data do sistema foi alterada")
                    vIntTime = 3
                ElseIf vIntTime = 3 Then
                    MsgBox("O ScS detectou que você alterou a data do sistema muitas vezes para uma data anterior." & _
                    " A avaliação livre do programa está agora desativado.", MsgBoxStyle.Exclamation, "Data do sistema foi alterada")
                    vTimeLeft = 0
                End If

            Else

                If vIntTime = 1 Then
                    MsgBox("The ScS has detected that you have changed your system date to an earlier date." & _
                       " As this program has built-in security, the program will only run until the next warning you change your system date.", MsgBoxStyle.Exclamation, "System Date Changed")
                    vIntTime = 2
                ElseIf vIntTime = 2 Then
                    MsgBox("The ScS has detected that you have changed your system date to an earlier date." & _
                    " As this is the second warning, the program will only run until the next time you change your system date.", MsgBoxStyle.Exclamation, "System Date Changed")
                    vIntTime = 3
                ElseIf vIntTime = 3 Then
                    MsgBox("The ScS has detected that you have changed your system date to many times to an earlier date." & _
                    " The program free trial is now disable.", MsgBoxStyle.Exclamation, "System Date Changed")
                    vTimeLeft = 0
                End If

            End If

        End If

        ' Stamped after the check so the next load compares against this run.
        vLastStart = Now

        ' An expired trial takes precedence over the stage-3 message. Either way the bar is filled
        ' and the continue button is disabled, leaving only registration or cancel.
        If vLanguage = "Portuguese" Then
            If vTimeLeft = 0 Then
                MsgBox("O programa chegou ao fim do periodo de avaliação.", MsgBoxStyle.Information)
                DaysLeftLabel.Text = "0 dia"
                DaysLeftProgressBar.Value = 30
                ContinueFreeButton.Enabled = False
            ElseIf vIntTime = 3 Then
                MsgBox("O periodo de avaliação do programa livre está desativar, porque você mudou a data do seu sistema muitas vezes para uma data anterior.", MsgBoxStyle.Exclamation, "Data do sistema foi alterada")
                DaysLeftLabel.Text = "0 dia"
                DaysLeftProgressBar.Value = 30
                ContinueFreeButton.Enabled = False
            End If
        Else
            If vTimeLeft = 0 Then
                MsgBox("The program has reached the end of it's trial.", MsgBoxStyle.Information)
                DaysLeftLabel.Text = "0 day"
                DaysLeftProgressBar.Value = 30
                ContinueFreeButton.Enabled = False
            ElseIf vIntTime = 3 Then
                MsgBox("The program free trial is disable, because you have changed your system date to many times to an earlier date.", MsgBoxStyle.Exclamation, "System Date Changed")
                DaysLeftLabel.Text = "0 day"
                DaysLeftProgressBar.Value = 30
                ContinueFreeButton.Enabled = False
            End If
        End If

        ' When the trial has ended and this file exists in the application folder, it is copied to
        ' the marker path so the expiry outlasts the stored settings.
        If IO.File.Exists(vAppPath & "\dateV6.ini") And vTimeLeft = 0 Then
            IO.File.Copy(vAppPath & "\dateV6.ini", "C:\regopt.dat", True)
        End If

        ' Saving on every load keeps the run count, last start and warning stage current even
        ' while the trial is active.
        SaveSetting(My.Application.Info.Title, "Settings", "IntTime", vIntTime)
        SaveSetting(My.Application.Info.Title, "Settings", "LastStart", vLastStart)
        SaveSetting(My.Application.Info.Title, "Settings", "StartDate", vStartDate)
        SaveSetting(My.Application.Info.Title, "Settings", "TimeLeft", vTimeLeft)
        SaveSetting(My.Application.Info.Title, "Settings", "AppUsed", vAppUsed)

    End Sub

    Private Sub ContinueFreeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContinueFreeButton.Click

        Me.Close()

    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Zeroing vTimeLeft makes the FormClosed handler exit the application.
        vTimeLeft = 0
        Me.Close()

    End Sub

    Private Sub BuyNowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BuyNowButton.Click

        Shell("explorer.exe http://www.vendor.example/scs_order.html")

    End Sub

    Private Sub RegistrationButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationButton.Click

        Dim vName As String
        Dim vRegistration As String

        ' This fixed entry resets the trial. It restores every field to its initial value, deletes
        ' the marker file, saves the reset state and clears the stored name and number. vTimeLeft
        ' is then set to 0 after saving, so closing exits the application while the next start
        ' sees a fresh 30-day trial.
        If RegistrationTextBox.Text = "sCsapx003602xT0" Then
            RegistrationTextBox.Text = ""
            ' Lets the cleared text box repaint before the settings are rewritten.
            System.Windows.Forms.Application.DoEvents()

            vIntTime = 1
            vLastStart = Now
            vStartDate = Now
            vTimeLeft = 30
            vAppUsed = 0

            If IO.File.Exists("C:\regopt.dat") Then IO.File.Delete("C:\regopt.dat")

            SaveSetting(My.Application.Info.Title, "Settings", "IntTime", vIntTime)
            SaveSetting(My.Application.Info.Title, "Settings", "LastStart", vLastStart)
            SaveSetting(My.Application.Info.Title, "Settings", "StartDate", vStartDate)
            SaveSetting(My.Application.Info.Title, "Settings", "TimeLeft", vTimeLeft)
            SaveSetting(My.Application.Info.Title, "Settings", "AppUsed", vAppUsed)

            SaveSetting(My.Application.Info.Title, "Settings", "RegistrationName", "")
            SaveSetting(My.Application.Info.Title, "Settings", "RegistrationNumber", "")

            vTimeLeft = 0
            Me.Close()
        Else

            vName = Trim(NameTextBox.Text)
            vRegistration = Trim(RegistrationTextBox.Text)
            ' Name and number are stored before validation, so even an invalid or partial entry
            ' reappears on the next load.
            SaveSetting(My.Application.Info.Title, "Settings", "RegistrationName", Trim(NameTextBox.Text))
            SaveSetting(My.Application.Info.Title, "Settings", "RegistrationNumber", Trim(RegistrationTextBox.Text))

            If vName = "" Or vRegistration = "" Then Exit Sub

            If ValidateRegistration(vName, vRegistration) = True Then

                If vLanguage = "Portuguese" Then
                    MsgBox(" Obrigado por registrar seu Shopping Cart System. Aprecie! ", MsgBoxStyle.Information)
                Else
                    MsgBox(" Thank you for register your Shopping Cart System. Enjoy! ", MsgBoxStyle.Information)
                End If

                ' A value of 1 only keeps the close from exiting the application; it is not saved
                ' here, so the next load recalculates from the stored settings.
                vTimeLeft = 1

                Me.Close()

            Else

                If vLanguage = "Portuguese" Then
                    MsgBox(" Este não é um número de registo válido, por favor tente novamente. ", MsgBoxStyle.Information)
                Else
                    MsgBox(" This is not a valid registration number, please re-enter. ", MsgBoxStyle.Information)
                End If

            End If

        End If

    End Sub

End Class
