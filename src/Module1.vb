''' <summary>
''' Shows the current time in a label using the long time pattern.
''' </summary>
Module Module1
    Sub UpdateTime(ByVal xTime As Label)
        xTime.Text = Now.ToString("T")
    End Sub

End Module
