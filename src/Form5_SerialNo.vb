' Shows or enters the three-part license key through the License class. If the stored license
' passes CompleteCheckLicense on load, its parts are shown read-only and ButtonFunction1 is
' disabled. Otherwise, ButtonFunction1 validates the typed parts and stores them only when they
' pass. Every close checks the license again and sets Form1's demo label.
Imports System.ComponentModel

Public Class Form5_SerialNo

    Private Sub Form5_SerialNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim L1 As New License
        Dim b As Boolean
        If L1.CompleteCheckLicense = True Then
            Me.TBS1.Text = L1.Prefix
            Me.TBS2.Text = L1.Digits
            Me.TBS3.Text = L1.Checksum
            b = True
            Me.TBS1.ReadOnly = b
            Me.TBS2.ReadOnly = b
            Me.TBS3.ReadOnly = b
            Me.ButtonFunction1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' A new License is checked here, not the result from load, so the label follows the license
    ''' state at closing, including a key just written by ButtonFunction1.
    ''' </summary>
    Private Sub Form5_SerialNo_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim b As Boolean
        Dim L1 As New License
        If L1.CompleteCheckLicense = False Then
            b = True
        Else
            b = False
        End If
        ' The demo label is visible exactly when the check fails.
        My.Forms.Form1.LabelDemo.Visible = b
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ButtonFunction1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFunction1.Click
        Dim L As New License
        If L.CheckLicense(Me.TBS1.Text, Me.TBS2.Text, Me.TBS3.Text) Then
            L.WriteLicense(Me.TBS1.Text, Me.TBS2.Text, Me.TBS3.Text)
            MessageBox.Show("License OK!", "ProductID")
        Else
            MessageBox.Show("License ERROR!" & vbCrLf & "Software in Demo Mode", "ProductID")
        End If
        ' Closing runs the Closing handler, which shows or hides LabelDemo.
        Me.Close()
    End Sub
End Class
