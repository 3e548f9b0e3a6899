' Records "Kommt" and "Geht" entries by appending one semicolon-separated line per button press to
' the file named by Form1.DateiName. The time shown in LB_Time is refreshed by UpdateTime on load
' and on each Timer1 tick, and SaveRecord writes that shown time. The record counter is shared
' with Form1.
Imports System
Imports System.IO
Imports Microsoft.VisualBasic

Public Class Form2_Erfassung

    '*** EREIGNISPROZEDUREN ***********************************************************

    Private Sub Form2_Erfassung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These captions are also written as the status field, so changing them changes the file
        ' contents.
        Button_Start.Text = "Kommt"
        Button_End.Text = "Geht"

        ' Uhrzeit && Task -- starten
        UpdateTime(LB_Time)
        TB_PersId.Focus()

    End Sub

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        SaveRecord(Button_Start.Text)
    End Sub

    Private Sub Button_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_End.Click
        SaveRecord(Button_End.Text)
    End Sub

    '*** Methoden *********************************************************************

    Private Sub SaveRecord(ByVal myStatus As String)
        ' An empty ID writes nothing and leaves the counter unchanged.
        If String.IsNullOrEmpty(TB_PersId.Text) Then
            MsgBox("Eingabe fehlt!", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim asTime As String
        Dim asDate As String
        Dim myDate As Date = Date.Now

        ' "d" is the culture's short date pattern, so the file's date format follows machine
        ' settings.
        asDate = myDate.Date.ToString("d")
        asTime = LB_Time.Text

        ' Test
        If Form1.LabelDemo.Visible Then asTime = "23:59:01"

        Dim sw As StreamWriter
        Try
            ' True appends, creating the file if missing; on failure nothing is written or
            ' counted.
            sw = New StreamWriter(Form1.DateiName, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' Satz Schreiben
        sw.Write(Form1.Text + ";")
        sw.Write(Form1.LabelUser.Text + ";")
        sw.Write(asDate + ";")
        sw.Write(asTime + ";")
        sw.Write(TB_PersId.Text + ";")
        ' Every field ends with a semicolon, e.g. "...;4711;Kommt;".
        sw.WriteLine(myStatus + ";")

        sw.Close()

        ' The counter only rises after the record has been written.
        Form1.SatzCtr = Form1.SatzCtr + 1

        ' Ausgabe Satzzähler
        LabelCtr.Text = Form1.SatzCtr.ToString

        ' Ausgabe refresh
        TB_PersId.Text = ""
        TB_PersId.Focus()

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Using disposes the dialog once it closes.
        Using myForm As Form4_Erfassungsdaten = New Form4_Erfassungsdaten()
            myForm.ShowDialog()
        End Using
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        UpdateTime(LB_Time)
    End Sub
End Class
