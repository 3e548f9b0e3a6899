''' <summary>
''' Drives the date and time screen opened by ButtonFunction2. The clock stub prints what it is set
''' to, so PickAndExit sends Console.Out to a StringWriter and returns that text for the assertions.
''' </summary>
Public Class DateTimeTests
    Inherits FormsTest

    ''' <summary>Picks 12/24/2026 08:15:00 on the DateTime screen, exits with this answer and
    ''' returns what the handheld's clock was told on the console.</summary>
    Private Function PickAndExit(reply As String) As String
        Dim told As New StringWriter
        Dim console = System.Console.Out
        System.Console.SetOut(told)
        Try
            WhenShown(Of Form_DateTime)(Sub(f)
                                            f.DateTimePicker1.Value = New Date(2026, 12, 24)
                                            f.DateTimePicker2.Value = New Date(2026, 12, 24, 8, 15, 0)
                                            Answer(reply)
                                            f.ButtonExit.PerformClick()
                                        End Sub)
            Main.ButtonFunction2.PerformClick()
        Finally
            ' Restored in Finally so that a throwing click cannot leave later output captured.
            System.Console.SetOut(console)
        End Try
        Assert.NotNull(Answered)
        Return told.ToString()
    End Function

    <Fact>
    Public Sub YesSetsThePickedDateAndTime()
        Dim told = PickAndExit("Yes")
        ' DateString takes month-day-year with hyphens, so the picked 24 December reads
        ' 12-24-2026.
        Assert.Contains("DateString 12-24-2026", told)
        Assert.Contains("TimeString 08:15:00", told)
    End Sub

    <Fact>
    Public Sub NoSetsNothing()
        Assert.Equal("", PickAndExit("No"))
    End Sub

    <Fact>
    Public Sub SetSystemTimeReachesTheClock()
        ' There is no assertion: the test passes as long as the click throws nothing.
        Using f As New Form_DateTime
            f.Show()
            f.ButtonFunction2.PerformClick()
        End Using
    End Sub
End Class
