''' <summary>
''' Groups fixed strings shared across the program: a version tag, a semicolon delimiter, a save
''' path, a language code, the date and time column names, and German prompts and messages for time
''' tracking.
''' </summary>
Public Class AppConstants

    Public Const t_Version = "1.0.2c"

    Public Const t_Delimiter = ";"
    Public Const t_SaveFile = "/temp/data.xls"
    Public Const t_Language = "DE "

    Public Const t_TableDatum = "Datum"
    Public Const t_TableZeit = "Zeit"


    Public Const t_missingart = "Eingabe fehlt!"

    Public Const t_Werte_Speichern = "Werte speichern?"
    Public Const t_AnwendungSDCardError = "Kann Anwendung nicht von STORAGE CARD starten! Bitte lokal kopieren."
    Public Const t_Zeiterfassung = "Zeiterfassung"
    Public Const t_Kommt = "Kommt"
    Public Const t_Geht = "Geht"
End Class
