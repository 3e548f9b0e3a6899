' Lets the user set the device clock, either from two pickers when the form closes or with a
' button that moves the clock ahead. Both paths write the system time directly.
Imports System.Runtime.InteropServices

Public Class Form_DateTime

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Dim result As DialogResult = MessageBox.Show("Werte speichern?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
        If (result = Windows.Forms.DialogResult.Yes) Then
            ' Assigning the VB DateString and TimeString properties sets the system date and time,
            ' so only the date part of the first picker and the time part of the second are used.
            DateString = DateTimePicker1.Value.ToString("MM-dd-yyyy")
            TimeString = DateTimePicker2.Value.ToString("HH:mm:ss")
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' This native call takes the time as UTC, which is why the button below converts before
    ''' filling the structure.
    ''' </summary>
    <DllImport("coredll.dll")> _
    Private Shared Function SetSystemTime(ByRef time As SYSTEMTIME) As Boolean
    End Function

    <StructLayout(LayoutKind.Sequential)> _
    Private Structure SYSTEMTIME
        Public Year As Short
        Public Month As Short
        Public DayOfWeek As Short
        Public Day As Short
        Public Hour As Short
        Public Minute As Short
        Public Second As Short
        Public Milliseconds As Short
    End Structure


    Private Sub ButtonFunction2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFunction2.Click
        ' Example: at 10:00 local time the target becomes 11:02 local, which is then converted to
        ' UTC.
        Dim dt As DateTime = Now.AddHours(1)
        dt = dt.AddMinutes(2)
        Dim utcDate As DateTime = dt.ToUniversalTime()
        Dim d As New SYSTEMTIME
        d.Year = CShort(utcDate.Year)
        d.Month = CShort(utcDate.Month)
        d.DayOfWeek = CShort(utcDate.DayOfWeek)
        d.Day = CShort(utcDate.Day)
        d.Hour = CShort(utcDate.Hour)
        d.Minute = CShort(utcDate.Minute)
        d.Second = CShort(utcDate.Second)
        d.Milliseconds = CShort(utcDate.Millisecond)

        SetSystemTime(d)

    End Sub
End Class
