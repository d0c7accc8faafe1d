''' <summary>
''' Holds the program's user settings in memory and moves them to and from the first row of the
''' "Optionen" table in a DataSet. Several getters substitute defaults for unset values, so Update
''' writes the resolved ones: an empty Startaktion is stored as "Datei", empty folders as the user's
''' documents folder, and a zero Saldohinweis or Saldowarnung as 999. Fill reverses Update and
''' reports failure through its return value rather than throwing. Standard sets every property to
''' fixed starting values.
''' </summary>
Public Class Optionen
    Private _Standarddokument As String
    Private _Startaktion As String
    Private _Vollbild As Boolean
    Private _ToolTip As Boolean
    Private _MaxSollIstDiff As Double
    Private _Arbeitsverzeichnis As String
    Private _Exportverzeichnis As String
    Private _Autopause As Boolean
    Private _Saldohinweis As Double
    Private _Saldowarnung As Double
    Private _FeiertagArbeitszeit As Boolean
#Region " Deklaration "
    Public Property Standarddokument() As String
        Get
            Return Me._Standarddokument
        End Get
        Set(ByVal Value As String)
            Me._Standarddokument = Value
        End Set
    End Property

    Public Property Startaktion() As String
        Get
            ' VB compares a Nothing string as equal to "", so both an unset and an empty
            ' Startaktion yield "Datei".
            If Me._Startaktion = Nothing Then
                Return "Datei"
            Else
                Return Me._Startaktion
            End If
        End Get
        Set(ByVal Value As String)
            Me._Startaktion = Value
        End Set
    End Property

    Public Property Vollbild() As Boolean
        Get
            Return Me._Vollbild
        End Get
        Set(ByVal Value As Boolean)
            Me._Vollbild = Value
        End Set
    End Property

    Public Property ToolTip() As Boolean
        Get
            Return Me._ToolTip
        End Get
        Set(ByVal Value As Boolean)
            Me._ToolTip = Value
        End Set
    End Property

    Public Property MaxSollIstDiff() As Double
        Get
            Return Me._MaxSollIstDiff
        End Get
        Set(ByVal Value As Double)
            Me._MaxSollIstDiff = Value
        End Set
    End Property

    Public Property Arbeitsverzeichnis() As String
        Get
            ' An unset or empty path falls back to the current user's documents folder. The field
            ' itself stays empty, so the fallback is resolved again on each read.
            If Me._Arbeitsverzeichnis = Nothing Then
                Return System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Else
                Return Me._Arbeitsverzeichnis
            End If
        End Get
        Set(ByVal Value As String)
            Me._Arbeitsverzeichnis = Value
        End Set
    End Property

    Public Property Exportverzeichnis() As String
        Get
            ' Uses the same fallback as Arbeitsverzeichnis but is kept independently, so setting
            ' one folder leaves the other at the documents folder.
            If Me._Exportverzeichnis = Nothing Then
                Return System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            Else
                Return Me._Exportverzeichnis
            End If
        End Get
        Set(ByVal Value As String)
            Me._Exportverzeichnis = Value
        End Set
    End Property

    Public Property Autopause() As Boolean
        Get
            Return Me._Autopause
        End Get
        Set(ByVal Value As Boolean)
            Me._Autopause = Value
        End Set
    End Property

    Public Property Saldohinweis() As Double
        Get
            ' For a Double, Nothing is 0, so both tests catch the same case. An unset or zero
            ' threshold reads as 999; for example, after Fill loads 0, the getter and therefore
            ' the next Update both report 999.
            If Me._Saldohinweis = 0 Or Me._Saldohinweis = Nothing Then
                Return 999
            Else
                Return Me._Saldohinweis
            End If
        End Get
        Set(ByVal Value As Double)
            Try
                Me._Saldohinweis = Value
            Catch Exception As Exception
                Me._Saldohinweis = 999
            End Try
        End Set
    End Property

    Public Property Saldowarnung() As Double
        Get
            ' Follows the same rule as Saldohinweis: 0 reads as 999, and any other value,
            ' including a negative one, is returned unchanged.
            If Me._Saldowarnung = 0 Or Me._Saldowarnung = Nothing Then
                Return 999
            Else
                Return Me._Saldowarnung
            End If
        End Get
        Set(ByVal Value As Double)
            Try
                Me._Saldowarnung = Value
            Catch Exception As Exception
                Me._Saldowarnung = 999
            End Try
        End Set
    End Property


    Public Property FeiertagArbeitszeit() As Boolean
        Get
            Return Me._FeiertagArbeitszeit
        End Get
        Set(ByVal Value As Boolean)
            Me._FeiertagArbeitszeit = Value
        End Set
    End Property

#End Region

#Region " Funktionen "
    ''' <summary>
    ''' Writes every property through its getter into row 0 of "Optionen", so resolved defaults are
    ''' persisted in place of empty values. Returns False instead of throwing if the table or a
    ''' column is missing.
    ''' </summary>
    Public Function Update(ByRef Dokument As DataSet) As Boolean
        Try
            ' Einstellungen übernehmen
            Dim row As Object

            ' An empty table first gets one new row, so the writes below can always address
            ' Rows(0). Its placeholder Standarddokument is overwritten immediately.
            If Dokument.Tables("Optionen").Rows.Count = 0 Then
                row = Dokument.Tables("Optionen").NewRow
                row.Item("Standarddokument") = "_"
                Dokument.Tables("Optionen").Rows.Add(row)
            End If

            With Dokument
                ' Ohne Standarddokument "" statt DBNull: Fill liest die Zeile sonst nicht zurück.
                .Tables("Optionen").Rows(0).Item("Standarddokument") = If(Me.Standarddokument, "")
                .Tables("Optionen").Rows(0).Item("Startaktion") = Me.Startaktion
                .Tables("Optionen").Rows(0).Item("Vollbild") = Me.Vollbild
                .Tables("Optionen").Rows(0).Item("ToolTip") = Me.ToolTip
                .Tables("Optionen").Rows(0).Item("MaxSollIstDiff") = Me.MaxSollIstDiff
                .Tables("Optionen").Rows(0).Item("Arbeitsverzeichnis") = Me.Arbeitsverzeichnis
                .Tables("Optionen").Rows(0).Item("Exportverzeichnis") = Me.Exportverzeichnis
                .Tables("Optionen").Rows(0).Item("Autopause") = Me.Autopause
                .Tables("Optionen").Rows(0).Item("Saldohinweis") = Me.Saldohinweis
                .Tables("Optionen").Rows(0).Item("Saldowarnung") = Me.Saldowarnung
                .Tables("Optionen").Rows(0).Item("FeiertagArbeitszeit") = Me.FeiertagArbeitszeit

                ' Commits the edits inside the table, so afterwards the row reports no pending
                ' changes.
                .Tables("Optionen").AcceptChanges()

            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function Fill(ByRef Dokument As DataSet) As Boolean
        Try
            ' Einstellungen einlesen
            If Dokument.Tables("Optionen").Rows.Count = Nothing Then
                ' Comparing Rows.Count with Nothing means Count = 0. With no stored row there is
                ' nothing to read, and the properties keep their current values.
                Return False
            End If

            ' Reads the columns in order through the setters. A failing conversion, such as DBNull
            ' into a String or Boolean, ends in the Catch with the earlier properties already
            ' overwritten, so a False result can leave a partly loaded object.
            With Dokument
                Me.Standarddokument = .Tables("Optionen").Rows(0).Item("Standarddokument")
                Me.Startaktion = .Tables("Optionen").Rows(0).Item("Startaktion")
                Me.Vollbild = .Tables("Optionen").Rows(0).Item("Vollbild")
                Me.ToolTip = .Tables("Optionen").Rows(0).Item("ToolTip")
                Me.MaxSollIstDiff = .Tables("Optionen").Rows(0).Item("MaxSollIstDiff")
                Me.Arbeitsverzeichnis = .Tables("Optionen").Rows(0).Item("Arbeitsverzeichnis")
                Me.Exportverzeichnis = .Tables("Optionen").Rows(0).Item("Exportverzeichnis")
                Me.Autopause = .Tables("Optionen").Rows(0).Item("Autopause")
                Me.Saldohinweis = .Tables("Optionen").Rows(0).Item("Saldohinweis")
                Me.Saldowarnung = .Tables("Optionen").Rows(0).Item("Saldowarnung")
                Me.FeiertagArbeitszeit = .Tables("Optionen").Rows(0).Item("FeiertagArbeitszeit")
            End With

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The folders and Standarddokument are cleared rather than filled. As a result, the folders
    ''' read as the documents folder and Update stores Standarddokument as an empty string.
    ''' </summary>
    Public Function Standard() As Boolean
        Me.Standarddokument = Nothing
        Me.Startaktion = "Datei"
        Me.Vollbild = False
        Me.ToolTip = True
        Me.MaxSollIstDiff = 5
        Me.Arbeitsverzeichnis = Nothing
        Me.Exportverzeichnis = Nothing
        Me.Autopause = False
        Me.Saldohinweis = 25
        Me.Saldowarnung = 50
        Me.FeiertagArbeitszeit = False
    End Function
#End Region

End Class
