''' <summary>
''' Each test starts as the program does: Form1's default instance is shown, so its Load runs the
''' licence check (no licence file here: demo mode). The data and licence files lie in a folder
''' of the test's own.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Protected ReadOnly Main As Form1
    ''' <summary>The caption of the last dialog that Answer answered.</summary>
    Protected Answered As String
    Private Failure As Exception

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Form1.DateiName = Path.Combine(Folder, "data.xls")
        Form1.FileSerialNo = Path.Combine(Folder, "LanbeVo4557")
        Form1.gb_User = "HC01"
        Form1.SatzCtr = 0
        Main = WinCE_PZEV2.My.MyProject.Forms.Form1
        Main.Show()
    End Sub

    ''' <summary>
    ''' Answers the next modal dialog that has a button with this text: fills its text boxes with
    ''' reply where one is given, then presses the button.
    ''' </summary>
    Protected Sub Answer(button As String, Optional reply As String = Nothing)
        Answered = Nothing
        WhenShown(Of Form)(Sub(f)
                               If reply IsNot Nothing Then
                                   For Each box In f.Controls.OfType(Of TextBox)()
                                       box.Text = reply
                                   Next
                               End If
                               Answered = f.Text
                               f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                           End Sub, Function(f) f.Controls.OfType(Of Button)().Any(Function(b) b.Text = button), False)
    End Sub

    ''' <summary>
    ''' Once a form of type T (that fits, where a test is given) is open, runs act on it and, where
    ''' close is set, closes it. What act throws fails the test at its end.
    ''' </summary>
    Protected Sub WhenShown(Of T As Form)(act As Action(Of T), Optional fits As Func(Of T, Boolean) = Nothing, Optional close As Boolean = True)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(o) fits Is Nothing OrElse fits(o))
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   Try
                                       act(f)
                                   Catch ex As Exception
                                       Failure = ex
                                   End Try
                                   If close AndAlso f.Visible Then f.Close()
                               End Sub
        timer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        WinCE_PZEV2.My.MyProject.Forms.Form1 = Nothing
        Directory.Delete(Folder, True)
        If Failure IsNot Nothing Then Throw Failure
    End Sub
End Class
