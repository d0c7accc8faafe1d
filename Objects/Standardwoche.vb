''' <summary>
''' Holds one Standardwerte per weekday. The constructor creates all seven, so each day property is
''' set from the start and Fill can write into it directly.
''' </summary>
Public Class Standardwoche

    ''' <summary>
    ''' Each day gets its own instance, so Fill can assign into it directly. If a setter later puts
    ''' Nothing into a day, that day's With block in Fill throws NullReferenceException, and Fill
    ''' returns False with the earlier days already filled. If one instance is set on two days, Fill
    ''' writes both rows into the same object, so the later row's values win.
    ''' </summary>
    Public Sub New()
        Me._Montag = New Standardwerte
        Me._Dienstag = New Standardwerte
        Me._Mittwoch = New Standardwerte
        Me._Donnerstag = New Standardwerte
        Me._Freitag = New Standardwerte
        Me._Samstag = New Standardwerte
        Me._Sonntag = New Standardwerte
    End Sub

    ''' <summary>
    ''' Backing object for Monday. Fill changes its members in place and does not replace it, so any
    ''' code that holds a reference to this object sees the loaded values.
    ''' </summary>
    Private _Montag As Standardwerte
    Public Property Montag() As Standardwerte
        Get
            Return Me._Montag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Montag = Value
        End Set
    End Property

    Private _Dienstag As Standardwerte
    Public Property Dienstag() As Standardwerte
        Get
            Return Me._Dienstag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Dienstag = Value
        End Set
    End Property

    Private _Mittwoch As Standardwerte
    Public Property Mittwoch() As Standardwerte
        Get
            Return Me._Mittwoch
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Mittwoch = Value
        End Set
    End Property

    Private _Donnerstag As Standardwerte
    Public Property Donnerstag() As Standardwerte
        Get
            Return Me._Donnerstag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Donnerstag = Value
        End Set
    End Property

    Private _Freitag As Standardwerte
    Public Property Freitag() As Standardwerte
        Get
            Return Me._Freitag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Freitag = Value
        End Set
    End Property

    Private _Samstag As Standardwerte
    Public Property Samstag() As Standardwerte
        Get
            Return Me._Samstag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Samstag = Value
        End Set
    End Property

    Private _Sonntag As Standardwerte
    Public Property Sonntag() As Standardwerte
        Get
            Return Me._Sonntag
        End Get
        Set(ByVal Value As Standardwerte)
            Me._Sonntag = Value
        End Set
    End Property
    ''' <summary>
    ''' Days are matched by row position, not by the Wochentag column: row 0 is Monday through row 6
    ''' Sunday. The table must therefore be stored in that order, and rows after the seventh are
    ''' ignored.
    ''' </summary>
    Public Function Fill(ByRef Dokument As DataSet) As Boolean
        ' With fewer than seven rows, the first missing index throws and False is returned, with
        ' the earlier days already overwritten. A DBNull cell, such as an empty Beginn, stops the
        ' run the same way.
        Try
            ' The With block assigns members of the object that Montag returns. This compiles only
            ' because Standardwerte is a class, since VB rejects member assignment on a structure
            ' returned by a property. A reference read from Montag before Fill therefore shows the
            ' new values after Fill.
            With Me.Montag
                ' Copied as stored. It is only a label and does not select the day.
                .Wochentag = Dokument.Tables("Standardwerte").Rows(0).Item("Wochentag")
                ' Each cell is an Object, and it is converted implicitly to the member's type. A
                ' value that cannot convert throws like a DBNull cell and ends the run with False.
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(0).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(0).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(0).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(0).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(0).Item("Faktor")
            End With

            ' The row index is written into each block, so it alone ties a row to a day. Moving a
            ' With block elsewhere would change only the order of writes, not which row fills
            ' which day.
            With Me.Dienstag
                .Wochentag = Dokument.Tables("Standardwerte").Rows(1).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(1).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(1).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(1).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(1).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(1).Item("Faktor")
            End With

            With Me.Mittwoch
                .Wochentag = Dokument.Tables("Standardwerte").Rows(2).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(2).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(2).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(2).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(2).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(2).Item("Faktor")
            End With

            With Me.Donnerstag
                .Wochentag = Dokument.Tables("Standardwerte").Rows(3).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(3).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(3).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(3).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(3).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(3).Item("Faktor")
            End With

            With Me.Freitag
                .Wochentag = Dokument.Tables("Standardwerte").Rows(4).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(4).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(4).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(4).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(4).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(4).Item("Faktor")
            End With

            ' Saturday and Sunday are filled like the working days: row 5 and row 6 are required,
            ' even if the stored Sollarbeitszeit for them is zero.
            With Me.Samstag
                .Wochentag = Dokument.Tables("Standardwerte").Rows(5).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(5).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(5).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(5).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(5).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(5).Item("Faktor")
            End With

            ' Row 6 is the highest index read, so a table needs at least seven rows for Fill to
            ' succeed. Extra rows are never touched.
            With Me.Sonntag
                .Wochentag = Dokument.Tables("Standardwerte").Rows(6).Item("Wochentag")
                .Sollarbeitszeit = Dokument.Tables("Standardwerte").Rows(6).Item("Sollarbeitszeit")
                .Pause = Dokument.Tables("Standardwerte").Rows(6).Item("Pause")
                .Beginn = Dokument.Tables("Standardwerte").Rows(6).Item("Beginn")
                .Ende = Dokument.Tables("Standardwerte").Rows(6).Item("Ende")
                .Faktor = Dokument.Tables("Standardwerte").Rows(6).Item("Faktor")
            End With

            ' Reached only after all 42 cells, 7 rows by 6 columns, have been copied without an
            ' exception.
            Return True
        Catch ex As Exception
            ' Also taken when Dokument is Nothing, when the table "Standardwerte" is absent
            ' (Tables returns Nothing and .Rows throws), or when a column name is missing. Nothing
            ' is rolled back, so callers cannot tell how many days were updated.
            Return False
        End Try
    End Function

End Class
