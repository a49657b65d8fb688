''' <summary>
''' Runs the real Main on the test thread, with a callback that fires once the message loop first
''' goes idle and the main form is open. Main returns only after the loop ends, so each callback
''' must close every form.
''' </summary>
Public Class MyApplicationTests

    <Fact>
    Public Sub StartOpensForm1AndEndsWhenItCloses()
        Dim mainForm As Form = Nothing
        Dim wasVisible As Boolean
        RunMain(Sub()
                    ' At the first idle, the startup form is the only open form.
                    mainForm = Application.OpenForms(0)
                    wasVisible = mainForm.Visible
                    mainForm.Close()
                End Sub)
        Assert.IsType(Of Form1)(mainForm)
        Assert.True(wasVisible)
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim formsLeft As Integer
        RunMain(Sub()
                    DirectCast(Application.OpenForms(0), Form1).mnuFileExit.PerformClick()
                    formsLeft = Application.OpenForms.Count
                    ' Were Exit to leave the window open, Main would never return.
                    If formsLeft > 0 Then Application.OpenForms(0).Close()
                End Sub)
        Assert.Equal(0, formsLeft)
    End Sub

    ' Runs the program's own start, acting once its window is up.
    Private Shared Sub RunMain(whenUp As Action)
        Dim onIdle As EventHandler = Nothing
        onIdle = Sub()
                     ' Idle fires again and again while the loop waits, so the handler removes
                     ' itself first to run whenUp just once.
                     RemoveHandler Application.Idle, onIdle
                     whenUp()
                 End Sub
        AddHandler Application.Idle, onIdle
        Global.WindowsApplication1.My.MyApplication.Main(New String() {})
    End Sub

End Class
