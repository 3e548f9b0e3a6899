' Loads the semicolon-separated record file whose path is taken from Form1.DateiName and shows its
' records in DataGrid1 through BindingSource1. On load, the handler builds a six-column table,
' binds it to the grid, turns each line into one row, moves to the last record and appends the row
' count to LabelCtr1. Button3 then shows the fields of the current grid row in a message box.
Imports System.IO
Imports System.Text

Public Class Form4_Erfassungsdaten
    Dim DT1 As New DataTable

    Private Sub Form4_Erfassungsdaten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DateiName As String = WinCE_PZEV2.Form1.DateiName
        Dim myLineArray() As String
        Dim myLineArrayItem As String
        Dim i As Integer
        Dim DR1 As DataRow

        ' When the file is missing, the table stays without columns and BindingSource1 stays
        ' unbound, so Button3 later finds no current row.
        If File.Exists(DateiName) = False Then
            MessageBox.Show("** No Data!")
            Exit Sub
        End If

        With DT1
            .Columns.Add("Typ")
            .Columns.Add("User")
            .Columns.Add("Datum")
            .Columns.Add("Zeit")
            .Columns.Add("PersID")
            .Columns.Add("Status")

            .Columns(0).ReadOnly = True
            .Columns(1).ReadOnly = True
            .Columns(2).ReadOnly = True
            .Columns(3).ReadOnly = True
            .Columns(4).ReadOnly = True
            .Columns(5).ReadOnly = True
        End With
        BindingSource1.DataSource = DT1
        DataGrid1.DataSource = BindingSource1

        Dim sr As System.IO.StreamReader
        Try
            ' The file is read as UTF-8, the encoding in which Form2_Erfassung writes it.
            sr = New System.IO.StreamReader(DateiName, System.Text.Encoding.UTF8)
        Catch ex As Exception
            MessageBox.Show("Fehler: " & ex.Message)
            Exit Sub
        End Try
        ' Notifications and constraint checks are suspended while the rows are loaded, and they
        ' resume at EndLoadData.
        DT1.BeginLoadData()
        Try
            Do While sr.Peek > -1
                ' Fields map to columns by position: a line "A;u;d;t;7;S" fills all six columns. A
                ' shorter line leaves its trailing columns empty. From a seventh field on, DR1(i)
                ' throws, the empty Catch swallows it, and those fields are dropped.
                myLineArray = sr.ReadLine.Split(";"c)
                i = 0
                DR1 = DT1.NewRow
                For Each myLineArrayItem In myLineArray
                    Try
                        DR1(i) = myLineArrayItem
                    Catch ex As Exception

                    End Try
                    i += 1
                Next
                DT1.Rows.Add(DR1)
            Loop
        Catch ex As Exception
            MessageBox.Show("Datenformat unbekannt!", "DataMonitor")
        End Try
        DT1.EndLoadData()

        ' Makes the row from the file's last line the current row.
        BindingSource1.MoveLast()

        LabelCtr1.Text = LabelCtr1.Text & " " & BindingSource1.Count.ToString
        sr.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' With no rows, Current is Nothing, so reading its items throws and the empty Catch shows
        ' nothing.
        Dim myDRV1 As DataRowView = BindingSource1.Current

        Try
            Dim mystr As String
            mystr = myDRV1.Item(0) & vbCrLf
            mystr += "User: " & myDRV1.Item(1) & vbCrLf
            mystr += myDRV1.Item(2) & " " & myDRV1.Item(3) & vbCrLf
            mystr += "PersID: " & myDRV1.Item(4) & vbCrLf
            mystr += "Status: " & myDRV1.Item(5)

            MessageBox.Show(mystr)
        Catch ex As Exception

        End Try

    End Sub
End Class
