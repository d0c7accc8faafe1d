' Reports on a DataSet handed in through Fill: remaining vacation days, sick days and the hour
' balance. Every property reads from two tables, Daten (one row per day, with Funktion and
' Differenz) and Stammdaten (first row holds Urlaubstage, Resturlaub and Überstunden). Properties
' recompute from those tables on each read, and errors inside a Try yield 0 or, for UrlaubText, a
' shorter text.
Imports Functions

Public Class Übersicht
	Private _Dokument As DataSet

	Public ReadOnly Property Resturlaub() As Integer
		Get
			Try
				' Each Daten row with Funktion 'U' counts as one vacation day; e.g. Urlaubstage
				' 30, Resturlaub 5 and 12 such rows give 23.
				Dim TageGebucht = _Dokument.Tables("Daten").Compute("Count(ID)", "Funktion = 'U'")
				Dim TageMax As Integer = _Dokument.Tables("Stammdaten").Rows(0)("Urlaubstage")
				Dim Tage As Integer = _Dokument.Tables("Stammdaten").Rows(0)("Resturlaub")

				If IsDBNull(TageGebucht) Then TageGebucht = 0

				Return TageMax + Tage - CInt(TageGebucht)
			Catch
				Return 0
			End Try
		End Get
	End Property
	Public ReadOnly Property UrlaubText() As String
		Get
			Dim TageMax As Integer
			Dim Tage As Integer
			Try
				' Only 'U' rows passing the date filter for Now count as used, so TageRest works
				' out to all 'U' rows minus these; e.g. 12 rows with 8 passing gives 4 planned.
				Dim TageGebucht = _Dokument.Tables("Daten").Compute("Count(ID)", "Funktion = 'U' AND " & Allgemein.DateFilter(Now, True))
				TageMax = _Dokument.Tables("Stammdaten").Rows(0)("Urlaubstage")
				Tage = _Dokument.Tables("Stammdaten").Rows(0)("Resturlaub")
				Dim TageRest As Integer = TageMax + Tage - Resturlaub - TageGebucht

				If IsDBNull(TageGebucht) Then TageGebucht = 0

				Return "Resturlaub: " & Resturlaub & " Tage (Urlaubstage: " & TageMax + Tage & " Tage / verbraucht: " & TageGebucht & " Tage / geplant: " & TageRest & " Tage)"
			Catch
				' TageMax and Tage stay 0 if the failure came before they were read.
				Return "Urlaubsanspruch: " & (TageMax + Tage) & " Tage (verbleibend: " & Resturlaub & ")"
			End Try
		End Get
	End Property
	Public ReadOnly Property Fehltage() As Integer
		Get
			Try
				Dim TageGebucht = _Dokument.Tables("Daten").Compute("Count(ID)", "Funktion = 'K'")

				If IsDBNull(TageGebucht) Then TageGebucht = 0

				Return TageGebucht
			Catch
				Return 0
			End Try
		End Get
	End Property
    Public ReadOnly Property Saldo() As Double
        Get
            Try
                Dim Ergebnis = _Dokument.Tables("Daten").Compute("Sum(Differenz)", Nothing)

                If IsDBNull(Ergebnis) Then Ergebnis = 0
                ' Adds the carried-over overtime summed over all Stammdaten rows.
                Ergebnis += _Dokument.Tables("Stammdaten").Compute("Sum(Überstunden)", Nothing)
                Return Math.Round(CDbl(Ergebnis), 2)
            Catch
                Return 0
            End Try
        End Get
    End Property
    Public ReadOnly Property StichtagsSaldo(ByVal Datum As Date) As Double
        Get
            Dim dv As New DataView(_Dokument.Tables("Daten"))
            Try
                ' Differences up to and including the given day, plus the opening overtime.
                Dim Ergebnis = _Dokument.Tables("Daten").Compute("Sum(Differenz)", Allgemein.DateFilter(Datum.Date, True))

                If IsDBNull(Ergebnis) Then Ergebnis = 0
                Ergebnis += _Dokument.Tables("Stammdaten").Compute("Sum(Überstunden)", Nothing)
                Return Math.Round(CDbl(Ergebnis), 2)
            Catch
                Return 0
            End Try
        End Get
    End Property


    Public Sub Fill(ByRef Daten As DataSet)
        ' Keeps a reference to the caller's DataSet, so later changes to it show up in every
        ' property.
        _Dokument = Daten
	End Sub
End Class
