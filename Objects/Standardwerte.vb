''' <summary>
''' Holds the default settings for one weekday: Sollarbeitszeit, Pause, Beginn and Ende as text, and
''' a Faktor.
''' </summary>
Public Class Standardwerte

    ''' <summary>
    ''' A new instance has Faktor 1 and zero Sollarbeitszeit and Pause. Wochentag, Beginn and Ende
    ''' stay Nothing until set.
    ''' </summary>
    Public Sub New()
        Me._Faktor = 1
        Me._Sollarbeitszeit = 0
        Me._Pause = 0
    End Sub

    Private _Wochentag As String
    Public Property Wochentag() As String
        Get
            Return Me._Wochentag
        End Get
        Set(ByVal Value As String)
            Me._Wochentag = Value
        End Set
    End Property

    Private _Sollarbeitszeit As Double
    Public Property Sollarbeitszeit() As Double
        Get
            Return Me._Sollarbeitszeit
        End Get
        Set(ByVal Value As Double)
            Me._Sollarbeitszeit = Value
        End Set
    End Property

    Private _Pause As Double
    Public Property Pause() As Double
        Get
            Return Me._Pause
        End Get
        Set(ByVal Value As Double)
            Me._Pause = Value
        End Set
    End Property

    ''' <summary>
    ''' Beginn and Ende are kept as text, not as times, so no format or range is checked when they
    ''' are set.
    ''' </summary>
    Private _Beginn As String
    Public Property Beginn() As String
        Get
            Return Me._Beginn
        End Get
        Set(ByVal Value As String)
            Me._Beginn = Value
        End Set
    End Property

    Private _Ende As String
    Public Property Ende() As String
        Get
            Return Me._Ende
        End Get
        Set(ByVal Value As String)
            Me._Ende = Value
        End Set
    End Property

    Private _Faktor As Double
    Public Property Faktor() As Double
        Get
            Return Me._Faktor
        End Get
        Set(ByVal Value As Double)
            Me._Faktor = Value
        End Set
    End Property
End Class
