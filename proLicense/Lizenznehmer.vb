''' <summary>
''' Datenstruktur zur Definition eines Lizenznehmers
''' </summary>
Public Class Lizenznehmer
    ''' <summary>
    ''' (Person/Firma)
    ''' </summary>
    Private _Typ As String
    ''' <summary>
    ''' Vorname, Nachname and Firma fall back to a dash both when read and when set, while Typ,
    ''' Strasse, PLZ and Ort are stored as given.
    ''' </summary>
    Private _Vorname As String
    Private _Nachname As String
    Private _Firma As String
    Private _Strasse As String
    Private _PLZ As String
    Private _Ort As String

    Public Property Typ() As String
        Get
            Return _Typ
        End Get
        Set(ByVal value As String)
            _Typ = value
        End Set
    End Property

    Public Property Vorname() As String
        Get
            ' In Visual Basic an empty string compares equal to Nothing, so both Nothing and ""
            ' map to a dash here.
            If _Vorname = Nothing Then
                Return "-"
            Else
                Return _Vorname
            End If
        End Get
        Set(ByVal value As String)
            If value = Nothing Then
                _Vorname = "-"
            Else
                _Vorname = value
            End If
        End Set
    End Property

    Public Property Nachname() As String
        Get
            If _Nachname = Nothing Then
                Return "-"
            Else
                Return _Nachname
            End If
        End Get
        Set(ByVal value As String)
            If value = Nothing Then
                _Nachname = "-"
            Else
                _Nachname = value
            End If
        End Set
    End Property

    Public Property Firma() As String
        Get
            If _Firma = Nothing Then
                Return "-"
            Else
                Return _Firma
            End If
        End Get
        Set(ByVal value As String)
            If value = Nothing Then
                _Firma = "-"
            Else
                _Firma = value
            End If
        End Set
    End Property

    Public Property Strasse() As String
        Get
            Return _Strasse
        End Get
        Set(ByVal value As String)
            _Strasse = value
        End Set
    End Property

    Public Property PLZ() As String
        Get
            Return _PLZ
        End Get
        Set(ByVal value As String)
            _PLZ = value
        End Set
    End Property

    Public Property Ort() As String
        Get
            Return _Ort
        End Get
        Set(ByVal value As String)
            _Ort = value
        End Set
    End Property

    Public ReadOnly Property Anschrift() As String
        Get
            Dim s As String
            ' Two dashes mean there is no personal name, as the company constructor sets up, so
            ' the first address line becomes the company name.
            If Vorname = "-" And Nachname = "-" Then
                s = Firma & vbCrLf
            Else
                s = Vorname & " " & Nachname & vbCrLf
            End If
            s = s & Strasse & vbCrLf
            s = s & PLZ & " " & Ort
            Return s
        End Get
    End Property

    ''' <summary>
    ''' Lizenz hashes this text into the serial number. Any change to its layout or to the dash
    ''' defaults makes existing serials fail in Read. For a company it starts with "- -, " followed
    ''' by the company name.
    ''' </summary>
    Public ReadOnly Property Komplett() As String
        Get
            Dim s As String = Vorname & " " & Nachname & ", "
            s = s & Firma & ", "
            s = s & Strasse & ", "
            s = s & PLZ & " " & Ort
            Return s
        End Get
    End Property

    ''' <summary>
    ''' Initialisiert eine neue Instanz für eine natürliche Person
    ''' </summary>
    ''' <param name="Vorname">Vorname</param>
    ''' <param name="Nachname">Nachname</param>
    ''' <param name="Strasse">Strasse</param>
    ''' <param name="PLZ">Postleitzahl</param>
    ''' <param name="Ort">Ort</param>
    Public Sub New(ByVal Vorname As String, ByVal Nachname As String, ByVal Strasse As String, ByVal PLZ As String, ByVal Ort As String)
        ' Firma is set to a dash so that Anschrift uses the personal name.
        _Typ = "Person"
        _Vorname = Vorname
        _Nachname = Nachname
        _Firma = "-"
        _Strasse = Strasse
        _PLZ = PLZ
        _Ort = Ort
    End Sub

    ''' <summary>
    ''' Initialisiert eine neue Instanz für eine Firma
    ''' </summary>
    ''' <param name="Firma">Firma</param>
    ''' <param name="Strasse">Strasse</param>
    ''' <param name="PLZ">Postleitzahl</param>
    ''' <param name="Ort">Ort</param>
    Public Sub New(ByVal Firma As String, ByVal Strasse As String, ByVal PLZ As String, ByVal Ort As String)
        ' Both name parts become dashes, which makes Anschrift show the company name and Komplett
        ' begin with "- -".
        _Typ = "Firma"
        _Vorname = "-"
        _Nachname = "-"
        _Firma = Firma
        _Strasse = Strasse
        _PLZ = PLZ
        _Ort = Ort
    End Sub

    ''' <summary>
    ''' Leere Instanz
    ''' </summary>
    Public Sub New()
        ' Strasse, PLZ and Ort stay Nothing here. String concatenation in Anschrift and Komplett
        ' treats them as empty.
        _Typ = "-"
        _Vorname = "-"
        _Nachname = "-"
        _Firma = "-"
    End Sub
End Class
