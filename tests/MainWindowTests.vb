''' <summary>
''' Checks the main window at start-up and its exit button.
''' </summary>
Public Class MainWindowTests
    Inherits FormsTest

    ''' <summary>The program's start, handing out the main form that it creates.</summary>
    Private Class Start
        Inherits WinCE_PZEV2.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected on the application class, so this subclass calls it and
        ''' hands out the MainForm it set.
        ''' </summary>
        Function MainWindow() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartsForm1WithVersionUserAndDemoLabel()
        ' Same instance: start-up uses the default Form1 instance that FormsTest already showed.
        Assert.Same(Main, New Start().MainWindow())
        Assert.Equal("DE 1.0.2c", Main.LB_Version.Text)
        Assert.Equal("Zeiterfassung", Main.Button1.Text)
        Assert.Equal("HC01", Main.LabelUser.Text)
        Assert.True(Main.LabelDemo.Visible)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        Main.Button5.PerformClick()
        Assert.False(Main.Visible)
    End Sub
End Class
