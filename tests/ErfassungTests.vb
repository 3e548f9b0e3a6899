''' <summary>
''' Records clock-in and clock-out through the screen behind Button1 and reads back the data file it
''' appends to.
''' </summary>
Public Class ErfassungTests
    Inherits FormsTest

    <Fact>
    Public Sub KommtAndGehtAppendRecordsInDemoTime()
        ' persId starts as ? so the check that Start emptied the field cannot pass by chance.
        Dim title = "", counter = "", persId = "?"
        WhenShown(Of Form2_Erfassung)(Sub(f)
                                          title = f.Text
                                          f.TB_PersId.Text = "4711"
                                          f.Button_Start.PerformClick()
                                          persId = f.TB_PersId.Text
                                          f.TB_PersId.Text = "4712"
                                          f.Button_End.PerformClick()
                                          counter = f.LabelCtr.Text
                                      End Sub)
        Main.Button1.PerformClick()

        ' Records carry today's short date in the current culture, but the fixed time 23:59:01 of
        ' demo mode.
        Dim today = Date.Now.ToString("d")
        Assert.Equal("Zeiterfassung", title)
        Assert.Equal("", persId)
        Assert.Equal("2", counter)
        Assert.Equal({"WIN CE PZE Mobil;HC01;" & today & ";23:59:01;4711;Kommt;",
                      "WIN CE PZE Mobil;HC01;" & today & ";23:59:01;4712;Geht;"},
                     File.ReadAllLines(Form1.DateiName))
    End Sub

    <Fact>
    Public Sub EmptyPersIdWritesNothing()
        Using f As New Form2_Erfassung
            f.Show()
            ' Armed before the click: Start with an empty PersId raises an OK dialog, keeps the
            ' counter at ----- and writes no file.
            Answer("OK")
            f.Button_Start.PerformClick()
            Assert.NotNull(Answered)
            Assert.Equal("-----", f.LabelCtr.Text)
        End Using
        Assert.False(File.Exists(Form1.DateiName))
    End Sub
End Class
