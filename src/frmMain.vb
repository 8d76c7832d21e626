''' <summary>
''' Runs a timed number-guessing game. A new game picks a hidden number from 0 to 100 and starts a
''' one-step-per-tick timer. Each guess from the numeric control is answered with "greater" or
''' "less" until the player wins or runs out of tries. The handlers share the hidden number, the try
''' counter and the elapsed seconds, and the win and loss paths both reset these. The guess button
''' stays enabled only while a game is running, and the about panel relies on this to decide whether
''' to resume the timer.
''' </summary>
Public Class frmMain

    Private TryNum As Byte = 1
    Private Seconds As Long = 1
    Private Number As Byte
    Private NumberGenerator As New Random
    Private AboutTooltip As String

    Public Function SecondsToTimeString(ByVal SecondsNum As Long, Optional ByVal WithMS As Boolean = False) As String

        Dim Hours As String, Minutes As String, Secs As String, Milli As String, TimeString As String
        Hours = SecondsNum \ 3600
        Minutes = (SecondsNum - Hours * 3600) \ 60
        Secs = SecondsNum - Hours * 3600 - Minutes * 60
        Milli = SecondsNum * 1000 - Hours * 3600 * 1000 - Minutes * 60 * 1000 - Secs * 1000
        If Hours.Length = 1 Then Hours = "0" & Hours
        If Minutes.Length = 1 Then Minutes = "0" & Minutes
        If Secs.Length = 1 Then Secs = "0" & Secs
        TimeString = Hours & ":" & Minutes & ":" & Secs
        If WithMS Then
            TimeString &= ":" & Milli
        End If
        Return TimeString

    End Function

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        'На форме есть NUD компонент - счетчик от 0 ло 100? Используем его для ввода числа

        If nudChoise.Value <= 100 Then
            ' Five wrong guesses are allowed and the counter reaches 6 after them. The sixth guess
            ' fails this test unless it is correct, so that guess decides between a win and a
            ' loss.
            If TryNum < 6 OrElse Number = nudChoise.Value Then
                If Number <> nudChoise.Value Then
                    ' The counter is increased only on a miss, so the win message counts the
                    ' winning guess as the current try.
                    TryNum += 1
                    Dim MoreOrLess As String = "Х\З"
                    If Number < nudChoise.Value Then MoreOrLess = " больше " Else MoreOrLess = " меньше "
                    lblResult.Text = "Введенное число" & MoreOrLess & "загаданного"
                    Debug.WriteLine(lblResult.Text)
                Else
                    lblResult.Text = "Вы выиграли за " & SecondsToTimeString(Seconds) & " (попыток: " & TryNum & ")"
                    MsgBox(lblResult.Text)
                    Debug.WriteLine(lblResult.Text)
                    nudChoise.Enabled = False
                    cmdOk.Enabled = False
                    lblTime.Text = "Время игры: " & SecondsToTimeString(0)
                    tmrGameTime.Stop()
                    tmrGameTime.Enabled = False
                    ' Win and loss reset the counters here so that the label update at the end of
                    ' the method shows try 1 for the next game.
                    TryNum = 1
                    Seconds = 1
                End If
            Else
                lblResult.Text = "Вы проиграли. Число было " & Number
                Debug.WriteLine(lblResult.Text)
                MsgBox(lblResult.Text)
                nudChoise.Enabled = False
                cmdOk.Enabled = False
                lblTime.Text = "Время игры: " & SecondsToTimeString(0)
                tmrGameTime.Stop()
                tmrGameTime.Enabled = False
                TryNum = 1
                Seconds = 1
            End If
        Else
            MsgBox("Охренеть! Как можно умудриться ввести число больше 100")
            Debug.WriteLine("Охренеть! Как можно умудриться ввести число больше 100")
        End If

        lblTryNum.Text = "Попытка номер " & TryNum

    End Sub

    Private Sub cmdNewGame_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNewGame.Click

        ' NextDouble lies in [0,1), so the product lies in [0,100). Rounding to the nearest whole
        ' number gives 0 to 100 inclusive, with 0 and 100 each half as likely as the other values.
        Number = Math.Round(NumberGenerator.NextDouble * 100)
        Debug.WriteLine("Для отладчика. Число: " & Number)
        lblNum.Text = "Число: " & Number
        TryNum = 1
        ' The label starts at zero and Seconds starts at 1, because each tick shows Seconds before
        ' increasing it; the first tick therefore shows 00:00:01.
        Seconds = 1
        lblTime.Text = "Время игры: " & SecondsToTimeString(0)
        ' Stopping before starting restarts the timer interval, so a new game begun mid-game gets
        ' a full first second.
        tmrGameTime.Stop()
        tmrGameTime.Enabled = True
        nudChoise.Enabled = True
        tmrGameTime.Start()
        cmdOk.Enabled = True
        lblResult.Text = "Начата новая игра"
    End Sub

    Private Sub tmrGameTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrGameTime.Tick

        lblTime.Text = "Время игры: " & SecondsToTimeString(Seconds)
        ' The guard stops the counter from overflowing once it reaches Long.MaxValue.
        If Seconds < Long.MaxValue Then
            Seconds += 1
        End If

        lblNum.Text = "Число: " & Number
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTryNum.Text = "Попытка номер " & TryNum
        ''Установка иконки
        picIcon.BackgroundImageLayout = ImageLayout.Center
        ' Saves the tooltip set in the designer so that closing the about panel can restore it.
        AboutTooltip = TipMain.GetToolTip(cmdAbout)
        ' If the icon cannot be extracted, the failure is only logged and the form keeps its
        ' current icon and picture.
        Try
            picIcon.BackgroundImage = System.Drawing.Icon.ExtractAssociatedIcon(System.Windows.Forms.Application.ExecutablePath).ToBitmap
            Icon = System.Drawing.Icon.ExtractAssociatedIcon(System.Windows.Forms.Application.ExecutablePath)
        Catch ex As Exception
            Debug.WriteLine("Ошибочка вытаскивания иконки из EXE")
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        End
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        ' While the panel is shown, the timer is paused and starting a new game is blocked.
        fraAbout.Visible = Not fraAbout.Visible
        If fraAbout.Visible Then
            cmdAbout.Text = "OK"
            cmdNewGame.Enabled = False
            tmrGameTime.Stop()
            TipMain.SetToolTip(cmdAbout, "Продолжить" & vbCrLf & "(игра будет снова запущена)")
        Else
            cmdAbout.Text = "О программе"
            cmdNewGame.Enabled = True
            ' Only a running game resumes: "Ввод" is enabled from a new game until its win or loss.
            If cmdOk.Enabled Then tmrGameTime.Start()
            TipMain.SetToolTip(cmdAbout, AboutTooltip)
        End If
    End Sub

    Private Sub lblMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblMail.LinkClicked
        ' Opens the system's default mail handler for this address.
        System.Diagnostics.Process.Start("mailto:fennero@mail.example?subject=VK_Numbers")
    End Sub

    Private Sub lblSite_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSite.LinkClicked
        System.Diagnostics.Process.Start("http://jallebex.example")
    End Sub
End Class
