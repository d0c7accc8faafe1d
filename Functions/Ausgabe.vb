Public Module Ausgabe

    ''' <summary>Bildet einen Log-Eintrag.</summary>
    ''' <param name="Text">Logauftrag</param>
    ''' <param name="Modul">Quelle</param>
    ''' <param name="Pfad">Zielpfad</param>
    Public Function WriteLog(ByVal Text As String, ByVal Modul As String, ByVal Pfad As String) As Boolean

        ' Each entry is one line: current time, source and text, separated by " - ".
        Dim Eintrag As String = _
            Now & " - " & _
            Modul & " - " & _
            Text & vbNewLine

        ' Appended to PTC.log in the given folder; a failed write returns False.
        Try
            System.IO.File.AppendAllText(MyDBFile("PTC", Pfad, ".log"), Eintrag)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Module
