''' <summary>
''' Wraps the MyKalender calendar control and passes date limits and the selected date through to
''' it. Any exception those calls throw is not passed to the caller; it is raised as the InvalidDate
''' event. _Datum keeps the last date that was set successfully or selected by the user.
''' Double-clicks are detected in MouseDown by comparing each left click with the previous click's
''' time and screen position, using the system double-click settings.
''' </summary>
Public Class proCalendar
    Private _LastClickPosition As Point
    Private _LastClickTime As Long
    Private _LastClickRaisedDoubleClick As Boolean
    Private _Datum As Date
    Public Event DoubleClick(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DateChanged(ByVal sender As Object, ByVal e As DateRangeEventArgs)
    Public Event InvalidDate(ByVal sender As Object, ByVal e As System.Exception)

    Public ReadOnly Property GetDatum() As Date
        Get
            ' _Datum equals Nothing only while it still holds the Date default, so GetDatum
            ' returns MaxDate until a date has been set or selected.
            If _Datum = Nothing Then
                Return MaxDate
            Else
                Return _Datum
            End If
        End Get
    End Property

    Public ReadOnly Property GetTag() As Integer
        Get
            ' Day, month and year come from the start of the control's current selection, not from
            ' _Datum.
            Return MyKalender.SelectionRange.Start.Day
        End Get
    End Property

    Public ReadOnly Property GetMonat() As Integer
        Get
            Return MyKalender.SelectionRange.Start.Month
        End Get
    End Property

    Public ReadOnly Property GetJahr() As Integer
        Get
            Return MyKalender.SelectionRange.Start.Year
        End Get
    End Property

    Public Property MinDate() As Date
        Get
            Return MyKalender.MinDate
        End Get
        Set(ByVal Value As Date)
            ' If the control rejects the value, InvalidDate is raised instead of an exception
            ' reaching the caller.
            Try
                MyKalender.MinDate = Value
            Catch ex As Exception
                RaiseEvent InvalidDate(MyKalender, ex)
            End Try
        End Set
    End Property

    Public Property MaxDate() As Date
        Get
            Return MyKalender.MaxDate
        End Get
        Set(ByVal Value As Date)
            Try
                MyKalender.MaxDate = Value
            Catch ex As Exception
                RaiseEvent InvalidDate(MyKalender, ex)
            End Try
        End Set
    End Property

    Public Sub SetDate(ByVal Datum As Date)
        Try
            MyKalender.SetDate(Datum)
            ' _Datum is assigned only after the control accepts the date, so a rejected date
            ' leaves the previous value in place.
            _Datum = Datum
        Catch ex As Exception
            RaiseEvent InvalidDate(MyKalender, ex)
        End Try
    End Sub

    Private Sub Kalender_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyKalender.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' After a raised double-click, the next click starts a new pair.
            If Not _LastClickRaisedDoubleClick AndAlso (Now.Ticks - _LastClickTime) <= SystemInformation.DoubleClickTime * TimeSpan.TicksPerMillisecond AndAlso IsInDoubleClickArea(_LastClickPosition, System.Windows.Forms.Cursor.Position) Then
                Me.OnDoubleClick(EventArgs.Empty)
                _LastClickRaisedDoubleClick = True
                RaiseEvent DoubleClick(sender, e)
            Else
                ' A click that does not complete a pair clears the flag, so the next click can
                ' complete one.
                _LastClickRaisedDoubleClick = False
            End If
            ' Time and position are recorded on every left click, including one that completed a
            ' double-click.
            _LastClickPosition = Cursor.Position
            _LastClickTime = Now.Ticks
        End If
        MyBase.OnMouseDown(e)
    End Sub

    Private Function IsInDoubleClickArea(ByVal Point1 As Point, ByVal Point2 As Point) As Boolean
        ' Both axes must fall within DoubleClickSize; for example, with a width of 4, X offsets of
        ' 4 pass and 5 fails.
        Return System.Math.Abs(Point1.X - Point2.X) <= SystemInformation.DoubleClickSize.Width AndAlso System.Math.Abs(Point1.Y - Point2.Y) <= SystemInformation.DoubleClickSize.Height
    End Function

    Private Sub Kalender_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MyKalender.DateChanged
        ' .Date removes the time of day, so only the calendar date is stored.
        _Datum = MyKalender.SelectionRange.Start.Date
        RaiseEvent DateChanged(sender, e)
    End Sub
End Class
