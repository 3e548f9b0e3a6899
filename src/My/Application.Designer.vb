Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The main window is Form1's default instance, the one the other forms reach as Form1.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WinCE_PZEV2.Form1
        End Sub

    End Class

End Namespace
