' Stand-in for the ADODB.Connection of ADO over the Jet engine: opens a Jet document file (see
' JetDatei.vb) for the ADOX catalog.

Namespace ADODB

    Public Class Connection

        Private _ConnectionString As String
        Friend Datei As JetDatei

        Public Property ConnectionString() As String
            Get
                Return _ConnectionString
            End Get
            Set(ByVal Value As String)
                _ConnectionString = Value
            End Set
        End Property

        Public Sub Open()
            Datei = JetDatei.Öffnen(_ConnectionString)
        End Sub

        ''' <summary>Schreibt die Änderungen (neue Tabellen) in die Datei.</summary>
        Public Sub Close()
            If Datei IsNot Nothing Then Datei.Schließen()
            Datei = Nothing
        End Sub

    End Class

End Namespace
