' Main form that shows the version and current user, refuses to run from a storage card, and shows
' a demo label when the license check fails. Its buttons and menu items open modal dialogs or
' change the user. The shared fields hold settings such as the user name, which the menu can
' replace at run time.
Imports System.IO

Partial Public Class Form1

    'Konstruktor
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Alle Initialisierungen nach dem Aufruf von InitializeComponent() einfügen.

    End Sub

#Region " Form1 Variables "
    ''' <summary>
    ''' Shared, so a value such as gb_User changed in MenuItem2_Click is the same for every Form1
    ''' instance and lasts for the whole process.
    ''' </summary>
    Public Shared DateiName As String = "/temp/data.xls"
    Public Shared gb_User As String = "HC01"
    Public Shared SatzCtr As Integer = 0
    Public Shared vbESC As Char = Chr(27)
    Public Shared FileSerialNo As String = "/windows/LanbeVo4557"
    Public Shared FileSerialNoDigits As String = "C8"
#End Region

#Region " Form1 Events "
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Version anzeigen
        LB_Version.Text = "DE 1.0.2c"
        'Zeiterf. anzeigen
        Button1.Text = "Zeiterfassung"
        LabelUser.Text = gb_User

        Dim StartupPath As String
        Dim l_Lizenz As License

        'Prüfen, ob Anwendung nicht von STORAGE CARD läuft
        StartupPath = Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly.GetName.CodeBase)
        ' The path is lowercased first, so "\Storage Card\App" matches (index 1) and the form
        ' closes before any license check runs.
        If StartupPath.ToLower.IndexOf("storage card") > 0 Then
            MessageBox.Show("Kann Anwendung nicht von " & _
                            "STORAGE CARD starten! " & _
                            "Bitte lokal kopieren.", _
                            "Sorry!")
            Me.Close()
            Exit Sub
        End If

        'Programmlizenz prüfen
        l_Lizenz = New License
        ' A failed check only shows the demo label; the application keeps running.
        If l_Lizenz.CompleteCheckLicense = False Then
            LabelDemo.Visible = True

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Using disposes the dialog after ShowDialog returns, since a closed modal form is hidden,
        ' not disposed. The dialog title is taken from the button caption.
        Using MyForm2_Erfassung As New Form2_Erfassung
            MyForm2_Erfassung.Text = Button1.Text
            MyForm2_Erfassung.ShowDialog()
        End Using
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Using MyForm4_Erfassungsdaten As New Form4_Erfassungsdaten
            MyForm4_Erfassungsdaten.Text = Button3.Text
            MyForm4_Erfassungsdaten.ShowDialog()
        End Using
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub ButtonFunction2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFunction2.Click
        Using MyForm_DateTime As New Form_DateTime()
            MyForm_DateTime.ShowDialog()
        End Using
    End Sub

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        ' Same pattern as the buttons: the menu item's caption becomes the dialog title, and the
        ' dialog is disposed after it closes.
        Using MyForm5_SerialNO As New Form5_SerialNo
            MyForm5_SerialNO.Text = MenuItem1.Text
            MyForm5_SerialNO.ShowDialog()
        End Using
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Dim l_ReplyUser As String

        ' An empty reply, as from Cancel, keeps the current user.
        l_ReplyUser = InputBox("User:", "", gb_User)
        If l_ReplyUser <> "" Then gb_User = l_ReplyUser
        LabelUser.Text = gb_User
    End Sub
#End Region

End Class
