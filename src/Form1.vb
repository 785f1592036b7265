' Declares the form's controls and state fields and manages its creation and disposal. Field
' initializers run first, then the constructor body builds the controls, and Dispose releases the
' component container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so it
    ''' must run before any of them is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose (disposing True), and
            ' only when the container was set.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Being in Finally, the base form is released even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and reassigning a field moves
    ''' those handlers to the new object.
    ''' </summary>
    Friend WithEvents WebView26 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents WebView27 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents WebView28 As Microsoft.Web.WebView2.WinForms.WebView2
    Friend WithEvents Button5 As Button
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Button6 As Button
    Friend WithEvents ProgressBar3 As ProgressBar
    Friend WithEvents Button7 As Button
    Friend WithEvents ProgressBar4 As ProgressBar
    Friend WithEvents Button8 As Button
    Friend WithEvents ProgressBar5 As ProgressBar
    Friend WithEvents Button9 As Button
    Friend WithEvents ProgressBar6 As ProgressBar
    Friend WithEvents Button10 As Button
    Friend WithEvents ProgressBar7 As ProgressBar
    Friend WithEvents Button11 As Button
    Friend WithEvents ProgressBar8 As ProgressBar
    Friend WithEvents Button12 As Button

    ''' <summary>
    ''' This is captured once when the form instance is created, so drives attached later are
    ''' missing from this array.
    ''' </summary>
    Dim allDrive As System.IO.DriveInfo() = System.IO.DriveInfo.GetDrives()

    ''' <summary>
    ''' VB bounds are upper indices, so list holds six elements (0 to 5) and list1 and list2 hold
    ''' one each.
    ''' </summary>
    Dim list(5) As String
    Dim list1(0) As String
    Dim list2(0) As String
    Dim directory_lista1 As String
    Private lista_directory(1) As String
    Private lista_directory1(1) As String
    Private lista_normative(2) As String
    Private lista_normative1(2) As String

    Private codice_civile(5) As String
    Private codice_penale(5) As String
    Private codice_comunicazioni_elettroniche(5) As String
    Private codice_amministrazione_digitale(5) As String
    Private direttiva_aziendale(5) As String
    Private codice_civile1(5) As String
    Private codice_penale1(5) As String
    Private codice_comunicazioni_elettroniche1(5) As String
    Private codice_amministrazione_digitale1(5) As String
    Private direttiva_aziendale1(5) As String
    Dim apertura As Boolean = True

End Class
