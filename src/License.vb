' Validates a license key stored as one line in the file named by Form1.FileSerialNo. ReadLicense
' splits that line into the public Prefix, Digits and Checksum fields, and CheckLicense tests
' those three parts. CompleteCheckLicense chains the file check, the read and the test.
' WriteLicense produces the line in the layout ReadLicense expects.
Imports System
Imports System.IO
Public Class License
    Public Prefix As String
    Public Digits As String
    Public Checksum As String

    Public Function CompleteCheckLicense() As Boolean
        Dim myV1 As String
        Dim myV2 As String
        Dim myV3 As String

        If System.IO.File.Exists(Form1.FileSerialNo) Then
            ' License File exists ()
        Else
            Return (False)
        End If

        If ReadLicense() Then
            myV1 = Prefix
            myV2 = Digits
            myV3 = Checksum
            If CheckLicense(myV1, myV2, myV3) Then
                Return (True)
            End If
        End If
        Return (False)
    End Function

    Public Function CheckLicense(ByVal myV1 As String, ByVal myV2 As String, ByVal myV3 As String) As Boolean
        Dim d1, d2, d7r1, myC1, mycheck As Integer

        ' Lengths of 4, 6 and 9 are required before any Substring below runs.
        If myV1.Length <> 4 Then
            Return (False)
        End If
        If myV2.Length <> 6 Then
            Return (False)
        End If
        If myV3.Length <> 9 Then
            Return (False)
        End If

        Try

            ' Analyse der Lizenznummer Block 1 
            If myV1.ToUpper.Substring(0, 2) <> Form1.FileSerialNoDigits Then
                Return (False)
            End If

            ' Analyse der Lizenznummer Block 2
            myC1 = 0
            ' Sums the six digits; a non-digit makes decimal.Parse throw, and the Catch turns that
            ' into False. Example: "340700" sums to 14, a multiple of 7, so checksum characters 3
            ' and 4 must read "14".
            For d1 = 0 To 5
                d2 = CInt(decimal.Parse(CStr(myV2.Substring(d1, 1))))
                myC1 = myC1 + d2
            Next d1

            If myC1 = 0 Then
                Return (False)
            End If

            d7r1 = myC1 Mod (7)
            If d7r1 = 0 Then

                ' Analyse der Lizenznummer Block 3
                mycheck = CInt(decimal.Parse(CStr(myV3.Substring(2, 2))))
                If myC1 = mycheck Then
                    Return (True)
                End If
            End If

        Catch ex As Exception
            Return (False)
        End Try

        Return (False)

    End Function

    Public Sub WriteLicense(ByVal myV1 As String, ByVal myV2 As String, ByVal myV3 As String)
        Dim swr As StreamWriter
        Dim mychar As String
        Try
            swr = New StreamWriter(Form1.FileSerialNo)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The five-character separator comes before each field, so with a 4-character prefix and 6
        ' digits the fields start at offsets 5, 14 and 25.
        mychar = "5ghz6"
        swr.Write(mychar)
        swr.Write(myV1)
        swr.Write(mychar)
        swr.Write(myV2)
        swr.Write(mychar)
        swr.WriteLine(myV3)
        swr.Close()

    End Sub

    Public Function ReadLicense() As Boolean
        Dim srd As StreamReader

        Try
            srd = New StreamReader(Form1.FileSerialNo, System.Text.Encoding.GetEncoding(1252))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "ERROR")
            Return (False)
        End Try

        Try
            ' Only the first line is read. An empty file skips the loop and returns False, and a
            ' line shorter than 34 characters makes Substring throw, which is caught as False.
            Do While srd.Peek > -1

                Dim c As String
                c = srd.ReadLine

                Prefix = c.Substring(5, 4)
                Digits = c.Substring(14, 6)
                Checksum = c.Substring(25, 9)

                srd.Close()
                Return (True)
            Loop

        Catch ex As Exception
            srd.Close()
            Return (False)
        End Try
        srd.Close()
        Return (False)

    End Function

End Class
