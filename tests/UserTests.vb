''' <summary>
''' Choosing a new user through MenuItem2 must show it on the main window and put it in the user
''' field of the next record written.
''' </summary>
Public Class UserTests
    Inherits FormsTest

    <Fact>
    Public Sub NewUserIsShownAndRecorded()
        Answer("OK", "MAX7")
        Main.MenuItem2.PerformClick()
        Assert.Equal("MAX7", Main.LabelUser.Text)

        Using f As New Form2_Erfassung
            f.Show()
            f.TB_PersId.Text = "4711"
            f.Button_Start.PerformClick()
        End Using
        Assert.StartsWith("WIN CE PZE Mobil;MAX7;", File.ReadAllText(Form1.DateiName))
    End Sub
End Class
