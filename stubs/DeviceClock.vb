' Stand-in for the handheld's clock, which Form_DateTime sets through DateString and TimeString:
' Mono's Visual Basic run-time cannot set them. Get hands back the run-time's own value; Set prints
' what it was given and leaves this machine's clock alone.
Module DeviceClock

    Public Property DateString As String
        Get
            Return Microsoft.VisualBasic.DateString
        End Get
        Set(ByVal value As String)
            Console.WriteLine("DateString " & value)
        End Set
    End Property

    Public Property TimeString As String
        Get
            Return Microsoft.VisualBasic.TimeString
        End Get
        Set(ByVal value As String)
            Console.WriteLine("TimeString " & value)
        End Set
    End Property

End Module
