Imports Database
Imports Objects
Imports Functions

Partial Public Class frmDokument
	Inherits System.Windows.Forms.Form

	Public MyDoc As New PTCdok
	Public Debugmode As Boolean = False

	Public MeinArbeitstag As New Arbeitstag
	Public AktuellerArbeitstag As New Arbeitstag
	Public MeineOptionen As New Optionen

	''' <summary>
	''' Field initializers run before the constructor body, so this license object is created for
	''' every instance, with either constructor, before InitializeComponent.
	''' </summary>
	Public WithEvents MeineLizenz As New proLicense.Lizenz("PersonalTimeControl","LIZENZ_ADMIN_KENNWORT",Application.StartupPath,"lizenz.key")
	''' <summary>
	''' Starts as True, so the form counts as licensed until something sets it to False.
	''' </summary>
	Public LizenzGültig As Boolean = True

	''' <summary>
	''' Visual Basic Collection objects, which are indexed from 1, not 0.
	''' </summary>
	Private MeinMenü As New Collection
	Private MeineListen As New Collection

	''' <summary>
	''' One BindingSource per month, January to December, kept as twelve separate fields.
	''' </summary>
	Private BSJanuar As New BindingSource
	Private BSFebruar As New BindingSource
	Private BSMärz As New BindingSource
	Private BSApril As New BindingSource
	Private BSMai As New BindingSource
	Private BSJuni As New BindingSource
	Private BSJuli As New BindingSource
	Private BSAugust As New BindingSource
	Private BSSeptember As New BindingSource
	Private BSOktober As New BindingSource
	Private BSNovember As New BindingSource
	Private BSDezember As New BindingSource

    ''' <summary>
    ''' This constructor loads no document, so MyDoc stays a new, empty PTCdok.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

	End Sub

	''' <summary>
	''' Loads the document from its file name and folder, split from the one path passed in. The
	''' password goes to the load unchanged.
	''' </summary>
	Public Sub New(ByVal Dokument As String,ByVal Kennwort As String)

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
		If Not MyDoc.Load(Dateiname(Dokument),Dateipfad(Dokument),Kennwort) Then
			' The message shows the full path as given, so the user can see which file failed.
			MsgBox("Das Dokument '" & Dokument & "' konnte nicht geöffnet werden.",MsgBoxStyle.Critical)
			' Closed once it is shown: Close before the window exists would dispose the form.
			AddHandler Load, Sub() Close()
		End If
	End Sub
End Class
