Public Class FormTests

    ' frmMain made and shown as the program does it, so that its Load handler runs.
    Private Shared Function NewForm() As frmMain
        Dim Form As New frmMain
        Form.Show()
        Return Form
    End Function

    <Fact>
    Public Sub StartShowsFirstTryAndNoGame()
        Using Form = NewForm()
            Assert.Equal("Попытка номер 1", Form.lblTryNum.Text)
            Assert.Equal("Игра не начата", Form.lblResult.Text)
            Assert.NotEmpty(Form.lblHelpText.Text)
        End Using
    End Sub

End Class
