''' <summary>
''' Checks the data screen opened by the main window's Button3: checks are queued with WhenShown
''' before the click, copied into locals when the screen opens, and asserted after the click
''' returns.
''' </summary>
Public Class DataMonitorTests
    Inherits FormsTest

    <Fact>
    Public Sub ShowsRowsCountAndLastRecord()
        File.WriteAllLines(Form1.DateiName, {"WIN CE PZE Mobil;HC01;12/15/2026;08:00:00;4711;Kommt;",
                                             "WIN CE PZE Mobil;HC01;12/15/2026;16:30:00;4711;Geht;"})
        Dim count = "", rows = 0, status = ""
        WhenShown(Of Form4_Erfassungsdaten)(Sub(f)
                                                count = f.LabelCtr1.Text
                                                rows = f.BindingSource1.Count
                                                ' Expecting Geht, the second line, shows that the
                                                ' screen starts on the last record.
                                                status = f.BindingSource1.Current("Status")
                                                Answer("OK")
                                                f.Button3.PerformClick()
                                            End Sub)
        Main.Button3.PerformClick()

        Assert.Equal("Count: 2", count)
        Assert.Equal(2, rows)
        Assert.Equal("Geht", status)
        Assert.NotNull(Answered)
    End Sub

    <Fact>
    Public Sub NoFileSaysNoData()
        Dim count = ""
        ' With no data file an OK dialog is expected, and the count label keeps no number.
        Answer("OK")
        WhenShown(Of Form4_Erfassungsdaten)(Sub(f) count = f.LabelCtr1.Text)
        Main.Button3.PerformClick()

        Assert.NotNull(Answered)
        Assert.Equal("Count:", count)
    End Sub
End Class
