' Defines part of a Windows Forms dialog: the disposal override, the control fields and the state
' the form keeps between events. Every control is declared WithEvents so that Handles clauses in
' the class can attach handlers to it. Per-form state is held in private fields: a step counter
' starting at 1, three helper objects and two collections. All of these are created when the form
' is constructed, before InitializeComponent runs.
Imports Database
Imports Objects
Imports Functions
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNeu
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base Form releases its window handle even if disposing
        ' the component container throws.
        Try
            ' When disposing is False, the call comes from the finalizer, and managed objects must
            ' not be touched. The components container may also be Nothing if no designer
            ' components were ever added to it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new control to one of them moves
    ''' every Handles-bound handler over to the new instance. Setting a field to Nothing silently
    ''' detaches those handlers.
    ''' </summary>
    Friend WithEvents txtSamstagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtSamstagPause As System.Windows.Forms.TextBox
    Friend WithEvents lblSonntag1 As System.Windows.Forms.Label
    Friend WithEvents txtSonntagSoll As System.Windows.Forms.TextBox
    Friend WithEvents txtSonntagPause As System.Windows.Forms.TextBox
    Friend WithEvents MyContentPanel5 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblWochentag2 As System.Windows.Forms.Label
    Friend WithEvents lblBeginn As System.Windows.Forms.Label
    Friend WithEvents lblEnde As System.Windows.Forms.Label
    Friend WithEvents lblMontag2 As System.Windows.Forms.Label
    Friend WithEvents txtMontagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtMontagEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblDienstag2 As System.Windows.Forms.Label
    Friend WithEvents txtDienstagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtDienstagEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblMittwoch2 As System.Windows.Forms.Label
    Friend WithEvents txtMittwochBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtMittwochEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblDonnerstag2 As System.Windows.Forms.Label
    Friend WithEvents txtDonnerstagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtDonnerstagEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblFreitag2 As System.Windows.Forms.Label
    Friend WithEvents txtFreitagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtFreitagEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblSamstag2 As System.Windows.Forms.Label
    Friend WithEvents txtSamstagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtSamstagEnde As System.Windows.Forms.TextBox
    Friend WithEvents lblSonntag2 As System.Windows.Forms.Label
    Friend WithEvents txtSonntagBeginn As System.Windows.Forms.TextBox
    Friend WithEvents txtSonntagEnde As System.Windows.Forms.TextBox
    Friend WithEvents MyContentPanel6 As System.Windows.Forms.Panel
    Friend WithEvents txtFaktorFeiertag As System.Windows.Forms.TextBox
    Friend WithEvents lblFaktorFeitertag As System.Windows.Forms.Label
    Friend WithEvents txtFaktorSonntag As System.Windows.Forms.TextBox
    Friend WithEvents txtFaktorSamstag As System.Windows.Forms.TextBox
    Friend WithEvents lnlFaktorSonntag As System.Windows.Forms.Label
    Friend WithEvents lblFaktorSamstag As System.Windows.Forms.Label
    Friend WithEvents lblJahr As System.Windows.Forms.Label
    Friend WithEvents txtJahr As System.Windows.Forms.TextBox
    Friend WithEvents lblUrlaubstage As System.Windows.Forms.Label
    Friend WithEvents txtUrlaubstage As System.Windows.Forms.TextBox
    Friend WithEvents lblResturlaub As System.Windows.Forms.Label
    Friend WithEvents txtResturlaub As System.Windows.Forms.TextBox
    Friend WithEvents lblÜberstunden As System.Windows.Forms.Label
    Friend WithEvents txtÜberstunden As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    ''' <summary>
    ''' These three buttons share TableLayoutPanel1 or nearby panels only through layout. Each one
    ''' gets its behaviour from whichever handler names it in a Handles clause.
    ''' </summary>
    Friend WithEvents btnStandardwerteÜbernehmen As System.Windows.Forms.Button
    Friend WithEvents btnStammdatenÜbernehmen As System.Windows.Forms.Button
    Friend WithEvents btnDatensätzeErstellen As System.Windows.Forms.Button
    Friend WithEvents MyContentPanel7 As System.Windows.Forms.Panel
    Friend WithEvents btnAbbruch As System.Windows.Forms.Button
    Friend WithEvents btnZurück As System.Windows.Forms.Button
    Friend WithEvents btnWeiter As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblBericht As System.Windows.Forms.Label
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' The dialog components are not controls. They only appear when code calls ShowDialog on them.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtBericht As System.Windows.Forms.TextBox
    ''' <summary>
    ''' An ErrorProvider shows an icon beside any control passed to SetError with a non-empty
    ''' message. Clearing the error requires calling SetError again with an empty message.
    ''' </summary>
    Friend WithEvents MyErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents cbxAutostart As System.Windows.Forms.CheckBox
    Friend WithEvents StandardToolTip As System.Windows.Forms.ToolTip

#Region "Deklarationen"

    ''' <summary>
    ''' Dim at class level is Private. The counter starts at 1, so any logic that steps through
    ''' numbered stages treats 1 as the first stage, not 0.
    ''' </summary>
    Dim StepNumber As Integer = 1
    ''' <summary>
    ''' Field initializers run after the implicit base constructor call and before the body of New.
    ''' These objects therefore exist before InitializeComponent, and each form instance gets its
    ''' own separate set.
    ''' </summary>
    Private MyDoc As New PTCdok
    Private MeineStammdaten As New Stammdaten
    Private MeineStandardwoche As New Standardwoche
    ''' <summary>
    ''' Microsoft.VisualBasic.Collection is 1-based and accepts optional string keys. Iterating it
    ''' with an index must therefore run from 1 to Count. Both collections start empty.
    ''' </summary>
    Private Textfelder As New Collection
    Private Uhrzeitfelder As New Collection
#End Region

    ''' <summary>
    ''' Any constructor code that reads or changes controls must come after InitializeComponent.
    ''' Before that call, the control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
