''' <summary>
''' Holds the user's Nachname, Vorname, Personalnummer, Firma, Abteilung, year, Urlaubstage,
''' Resturlaub, Überstunden and three day-type factors, read from the first row of the "Stammdaten"
''' table. Fill loads the values directly into the backing fields, bypassing the setters, and
''' signals failure by returning False. The class has no method that writes back to the DataSet, so
''' changes made through the setters stay in memory. Debug is not read from the table and keeps
''' whatever value was set on the object.
''' </summary>
Public Class Stammdaten
    Private _Nachname As String
    Private _Vorname As String
    Private _Personalnummer As String
    Private _Firma As String
    Private _Abteilung As String
    Private _Jahr As Integer
    Private _Urlaubstage As Integer
    Private _Resturlaub As Integer
    Private _Überstunden As Double
    Private _Samstagsfaktor As Double
    Private _Sonntagsfaktor As Double
    Private _Feiertagsfaktor As Double
    Private _Debug As Boolean
#Region " Deklaration "
    Public Property Nachname() As String
        Get
            ' An empty or unset surname reads as "-", since Nothing <> "" is False in VB. Vorname
            ' follows the same rule.
            If Me._Nachname <> "" Then
                Return Me._Nachname
            Else
                Return "-"
            End If
        End Get
        Set(ByVal Value As String)
            Me._Nachname = Value
        End Set
    End Property

    Public Property Vorname() As String
        Get
            If Me._Vorname <> "" Then
                Return Me._Vorname
            Else
                Return "-"
            End If
        End Get
        Set(ByVal Value As String)
            Me._Vorname = Value
        End Set
    End Property

    ''' <summary>
    ''' Joins the raw fields rather than the getters, so missing names do not become "-". An empty
    ''' Vorname with Nachname "X" gives " X", and two empty names give a single space.
    ''' </summary>
    Public ReadOnly Property Person() As String
        Get
            Return Me._Vorname & " " & Me._Nachname
        End Get
    End Property

    Public Property Personalnummer() As String
        Get
            Return Me._Personalnummer
        End Get
        Set(ByVal Value As String)
            Me._Personalnummer = Value
        End Set
    End Property

    Public Property Firma() As String
        Get
            Return Me._Firma
        End Get
        Set(ByVal Value As String)
            Me._Firma = Value
        End Set
    End Property

    Public Property Abteilung() As String
        Get
            Return Me._Abteilung
        End Get
        Set(ByVal Value As String)
            Me._Abteilung = Value
        End Set
    End Property

    Public Property Jahr() As Integer
        Get
            Return Me._Jahr
        End Get
        Set(ByVal Value As Integer)
            Me._Jahr = Value
        End Set
    End Property

    Public Property Urlaubstage() As Integer
        Get
            Return Me._Urlaubstage
        End Get
        Set(ByVal Value As Integer)
            Me._Urlaubstage = Value
        End Set
    End Property

    Public Property Resturlaub() As Integer
        Get
            Return Me._Resturlaub
        End Get
        Set(ByVal Value As Integer)
            Me._Resturlaub = Value
        End Set
    End Property

    Public Property Überstunden() As Double
        Get
            Return Me._Überstunden
        End Get
        Set(ByVal Value As Double)
            Me._Überstunden = Value
        End Set
    End Property

    Public Property Samstagsfaktor() As Double
        Get
            Return Me._Samstagsfaktor
        End Get
        Set(ByVal Value As Double)
            Me._Samstagsfaktor = Value
        End Set
    End Property

    Public Property Sonntagsfaktor() As Double
        Get
            Return Me._Sonntagsfaktor
        End Get
        Set(ByVal Value As Double)
            Me._Sonntagsfaktor = Value
        End Set
    End Property

    Public Property Feiertagsfaktor() As Double
        Get
            Return Me._Feiertagsfaktor
        End Get
        Set(ByVal Value As Double)
            Me._Feiertagsfaktor = Value
        End Set
    End Property

    Public Property Debug() As Boolean
        Get
            Return Me._Debug
        End Get
        Set(ByVal Value As Boolean)
            Me._Debug = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Reads row 0 of "Stammdaten" one field at a time. A missing table, no row, a missing column,
    ''' or a DBNull that cannot convert to the field's type ends in the Catch and returns False. Any
    ''' fields read before the failure are already replaced.
    ''' </summary>
    Public Function Fill(ByRef Dokument As DataSet) As Boolean
        Try
            ' Einstellungen einlesen
            Me._Nachname = Dokument.Tables("Stammdaten").Rows(0).Item("Nachname")
            Me._Vorname = Dokument.Tables("Stammdaten").Rows(0).Item("Vorname")
            Me._Personalnummer = Dokument.Tables("Stammdaten").Rows(0).Item("Personalnummer")
            Me._Firma = Dokument.Tables("Stammdaten").Rows(0).Item("Firma")
            Me._Abteilung = Dokument.Tables("Stammdaten").Rows(0).Item("Abteilung")
            ' Jahr, the day counts and the numeric fields rely on VB's implicit conversion from
            ' the stored value, so a value that cannot convert to the field type also ends the
            ' load at that point.
            Me._Jahr = Dokument.Tables("Stammdaten").Rows(0).Item("Jahr")
            Me._Urlaubstage = Dokument.Tables("Stammdaten").Rows(0).Item("Urlaubstage")
            Me._Resturlaub = Dokument.Tables("Stammdaten").Rows(0).Item("Resturlaub")
            Me._Überstunden = Dokument.Tables("Stammdaten").Rows(0).Item("Überstunden")
            Me._Samstagsfaktor = Dokument.Tables("Stammdaten").Rows(0).Item("Samstagsfaktor")
            Me._Sonntagsfaktor = Dokument.Tables("Stammdaten").Rows(0).Item("Sonntagsfaktor")
            Me._Feiertagsfaktor = Dokument.Tables("Stammdaten").Rows(0).Item("Feiertagsfaktor")

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
