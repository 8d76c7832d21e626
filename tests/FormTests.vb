''' <summary>
''' Tests drive frmMain through its buttons the way a user would, then check its labels, enabled
''' states and game timer. Each test builds a visible form with NewForm and disposes it at the end
''' of its Using block. Hidden reads the secret number back from lblNum, so a test can aim a guess
''' exactly at it, one off it, or away from it. Guess sets a value and clicks OK, and it can be
''' called repeatedly without leaving message boxes open.
''' </summary>
Public Class FormTests

    ' frmMain made and shown as the program does it, so that its Load handler runs.
    Private Shared Function NewForm() As frmMain
        Dim Form As New frmMain
        Form.Show()
        Return Form
    End Function

    Private Shared Function Hidden(ByVal Form As frmMain) As Integer
        ' The text after the "Число: " prefix is parsed as the number, so "Число: 42" gives 42;
        ' Substring or CInt throws if the label holds anything else.
        Return CInt(Form.lblNum.Text.Substring("Число: ".Length))
    End Function

    ' Enters a guess and presses "Ввод"; a timer closes the MsgBox that a win or a loss opens.
    Private Shared Sub Guess(ByVal Form As frmMain, ByVal Value As Integer)
        ' The timer is started before the click because a MsgBox blocks PerformClick until it
        ' closes, and the modal loop still dispatches Tick on this thread.
        Dim Closer As New Timer With {.Interval = 100}
        AddHandler Closer.Tick, Sub()
                                    ' ToList copies the collection first, because closing a form
                                    ' changes Application.OpenForms during the loop; every form
                                    ' except the game form is closed.
                                    For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Box IsNot Form Then Box.Close()
                                    Next
                                End Sub
        Closer.Start()
        Form.nudChoise.Value = Value
        Form.cmdOk.PerformClick()
        ' Disposing stops the timer, so it cannot close forms after this guess returns.
        Closer.Dispose()
    End Sub

    <Fact>
    Public Sub StartShowsFirstTryAndNoGame()
        Using Form = NewForm()
            Assert.Equal("Попытка номер 1", Form.lblTryNum.Text)
            Assert.Equal("Игра не начата", Form.lblResult.Text)
            Assert.NotEmpty(Form.lblHelpText.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NewGameEnablesInputAndStartsClock()
        Using Form = NewForm()
            Form.cmdNewGame.PerformClick()
            Assert.True(Form.nudChoise.Enabled)
            Assert.True(Form.cmdOk.Enabled)
            Assert.Equal("Начата новая игра", Form.lblResult.Text)
            Assert.InRange(Hidden(Form), 0, 100)
            Assert.Equal("Время игры: 00:00:00", Form.lblTime.Text)
            Assert.True(Form.tmrGameTime.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub WrongGuessGivesHintAndNextTry()
        Using Form = NewForm()
            ' The number is redrawn until it lies in 1..99, so Hidden+1 and Hidden-1 are both
            ' wrong guesses inside the 0..100 range checked elsewhere.
            Do
                Form.cmdNewGame.PerformClick()
            Loop Until Hidden(Form) > 0 AndAlso Hidden(Form) < 100
            Guess(Form, Hidden(Form) + 1)
            Assert.Equal("Введенное число больше загаданного", Form.lblResult.Text)
            Assert.Equal("Попытка номер 2", Form.lblTryNum.Text)
            Guess(Form, Hidden(Form) - 1)
            Assert.Equal("Введенное число меньше загаданного", Form.lblResult.Text)
            Assert.Equal("Попытка номер 3", Form.lblTryNum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RightGuessWinsAndStopsClock()
        Using Form = NewForm()
            Form.cmdNewGame.PerformClick()
            Guess(Form, Hidden(Form))
            Assert.StartsWith("Вы выиграли за ", Form.lblResult.Text)
            Assert.EndsWith("(попыток: 1)", Form.lblResult.Text)
            Assert.False(Form.nudChoise.Enabled)
            Assert.False(Form.cmdOk.Enabled)
            Assert.False(Form.tmrGameTime.Enabled)
            Assert.Equal("Время игры: 00:00:00", Form.lblTime.Text)
            Assert.Equal("Попытка номер 1", Form.lblTryNum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SixWrongGuessesLoseButSixthRightOneWins()
        Using Form = NewForm()
            Form.cmdNewGame.PerformClick()
            ' Any value other than the hidden number is wrong: 0, or 1 when the hidden number is
            ' 0.
            Dim Wrong = If(Hidden(Form) = 0, 1, 0)
            For i = 1 To 6
                Guess(Form, Wrong)
            Next
            Assert.Equal("Вы проиграли. Число было " & Hidden(Form), Form.lblResult.Text)
            Assert.False(Form.nudChoise.Enabled)
            Assert.False(Form.cmdOk.Enabled)

            Form.cmdNewGame.PerformClick()
            Wrong = If(Hidden(Form) = 0, 1, 0)
            For i = 1 To 5
                Guess(Form, Wrong)
            Next
            ' After five misses, a hit on the sixth try wins and counts 6 attempts, so the win is
            ' checked before the limit.
            Guess(Form, Hidden(Form))
            Assert.EndsWith("(попыток: 6)", Form.lblResult.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClockFormatsAndTicks()
        Using Form = NewForm()
            ' 3725 s is 1 h 2 min 5 s, and 360000 s is 100 h, so hours are neither wrapped at 24
            ' nor cut to two digits.
            Assert.Equal("01:02:05", Form.SecondsToTimeString(3725))
            Assert.Equal("100:00:00", Form.SecondsToTimeString(360000))
            Form.cmdNewGame.PerformClick()
            Dim Watch = Diagnostics.Stopwatch.StartNew()
            ' Messages are pumped so the timer's Tick can run; after at most 3 s the label must
            ' show exactly one second.
            Do While Form.lblTime.Text = "Время игры: 00:00:00" AndAlso Watch.ElapsedMilliseconds < 3000
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Assert.Equal("Время игры: 00:00:01", Form.lblTime.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutPausesAndResumes()
        Using Form = NewForm()
            ' The original tooltip is saved so that the last assertion can check it is restored on
            ' resume.
            Dim Tooltip = Form.TipMain.GetToolTip(Form.cmdAbout)
            Form.cmdNewGame.PerformClick()
            Form.cmdAbout.PerformClick()
            Assert.True(Form.fraAbout.Visible)
            Assert.Equal("OK", Form.cmdAbout.Text)
            Assert.False(Form.cmdNewGame.Enabled)
            Assert.False(Form.tmrGameTime.Enabled)
            Assert.StartsWith("Продолжить", Form.TipMain.GetToolTip(Form.cmdAbout))
            Form.cmdAbout.PerformClick()
            Assert.False(Form.fraAbout.Visible)
            Assert.Equal("О программе", Form.cmdAbout.Text)
            Assert.True(Form.cmdNewGame.Enabled)
            Assert.True(Form.tmrGameTime.Enabled)
            Assert.Equal(Tooltip, Form.TipMain.GetToolTip(Form.cmdAbout))
        End Using
    End Sub

End Class
