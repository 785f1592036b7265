' Runs a two-case legal browser screen. ComboBox1 picks a case and fills ListBox1 with its codes
' and ListBox3 with its folders. Picking a code fills ListBox2 through articoli, and picking an
' article shows a fixed note in RichTextBox1. The selection flows one way, so each level clears
' the levels below it. The rest of the file holds placeholder menu and button handlers, plus eight
' WebView2 panes, each tied to its own progress bar and reload button.
Imports Microsoft.Web.WebView2.Core
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' The note is found by comparing the exact display text of the selected code and article
    ''' against hard-coded strings under the case index. An article string must match the ListBox2
    ''' item text character for character. For example, case 0, "Codice Civile" and "Art. 1 -
    ''' Capacità giuridica" give the first note.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Clearing first means that any combination not listed below leaves the box empty instead
        ' of showing the note from the previous article.
        RichTextBox1.Clear()
        ' Indexes 0 and 1 must stay in step with ComboBox1_SelectedIndexChanged, which loads
        ' lista_normative for 0 and lista_normative1 for 1; codes of one case are only matched
        ' under that case's branch.
        If ComboBox1.SelectedIndex = 0 Then
            If ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Civile" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 1 - Capacità giuridica" Then
                    RichTextBox1.Text = "Articolo da citare solo per il primo comma"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 3 - Capacità in materia di lavoro" Then
                    RichTextBox1.Text = "Citato dalla controparte, ma da sottolineare le motivazioni di esclusione"
                End If
            ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice delle Comunicazioni Elettroniche" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica" Then
                    RichTextBox1.Text = "La controparte contesta reati che vanno interamente contro questo articolo"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5 - Regioni ed Enti locali" Then
                    RichTextBox1.Text = "L'accusa vorrebbe invalidare questo articolo (?)"
                End If
            End If
        ElseIf ComboBox1.SelectedIndex = 1 Then
            If ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Penale" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 2 - Successione di leggi penali" Then
                    RichTextBox1.Text = "Il penale, quindi, decade!"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5 - Ignoranza della legge penale" Then
                    RichTextBox1.Text = "Come fa la controparte ad opporre l'ignoranza con questo articolo?"
                End If
            ElseIf ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice dell'amministrazione digitale" Then
                If ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 1 - Definizioni" Then
                    RichTextBox1.Text = "Ma le conoscono le definizioni?"
                ElseIf ListBox2.GetItemText(ListBox2.SelectedItem) = "Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)" Then
                    RichTextBox1.Text = "Le comunicazioni avvenute tra le due parti non sono regolamentari"
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Shows the stored articles of the selected code in ListBox2.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Clearing before articoli stops the articles of the previously selected code from piling
        ' up with the new ones.
        ListBox2.Items.Clear()
        ' ListBox1.Text is the text of the selected item, the same value the article handler
        ' compares against.
        articoli(ListBox1.Text, False)
    End Sub

    ''' <summary>
    ''' Shows the chosen case: its codes in ListBox1 and its folders in ListBox3.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each case pairs one codes list with one folders list; a third case would need a branch
        ' here and a matching branch in the article handler.
        If ComboBox1.SelectedIndex = 0 Then
            mostra(lista_normative, ListBox1)
            mostra(lista_directory, ListBox3)
        ElseIf ComboBox1.SelectedIndex = 1 Then
            mostra(lista_normative1, ListBox1)
            mostra(lista_directory1, ListBox3)
        End If
        ' These controls hold data from the previous case, so they are emptied even when the index
        ' is neither 0 nor 1. In that situation ListBox1 and ListBox3 keep their old contents.
        ' ListView1 is cleared here but not refilled.
        ListBox2.Items.Clear()
        ListView1.Items.Clear()
        RichTextBox1.Clear()
    End Sub

    ''' <summary>
    ''' This and the next three menu handlers only show the same not-available warning.
    ''' </summary>
    Private Sub ArchivioPraticheToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivioPraticheToolStripMenuItem.Click
        MsgBox("Funzione non disponibile in questa versione", MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
    Private Sub ArchivioClientiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ArchivioClientiToolStripMenuItem.Click
        MsgBox("Funzione non disponibile in questa versione", MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
    Private Sub ImpostazioniToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpostazioniToolStripMenuItem.Click
        MsgBox("Funzione non disponibile in questa versione", MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
    Private Sub GuidaAllutilizzoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GuidaAllutilizzoToolStripMenuItem.Click
        MsgBox("Funzione non disponibile in questa versione", MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
    ''' <summary>
    ''' vbCr splits the information box into two lines.
    ''' </summary>
    Private Sub InformazioniSuSocialManagerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuSocialManagerToolStripMenuItem.Click
        MsgBox("Questa è una versione dimostrativa (vers. 1.0.0) del software." & vbCr & "Legal Platform è stato concepito e realizzato da Marco Bianchi", MsgBoxStyle.Information, "Legal Platform")
    End Sub
    ''' <summary>
    ''' Button4 shares the placeholder warning used by the menu items.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        MsgBox("Funzione non disponibile in questa versione", MsgBoxStyle.Exclamation, "Legal Platform")
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Reload needs CoreWebView2 to be initialized on WebView21. It raises the
        ' NavigationStarting and NavigationCompleted handlers below, which hide and then restore
        ' this button.
        WebView21.CoreWebView2.Reload()
    End Sub
    ''' <summary>
    ''' The bar shows no real progress. A fixed 50 marks a page in flight, and hiding Button5 keeps
    ''' reload from being pressed until the navigation finishes.
    ''' </summary>
    Private Sub WebView21_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView21.NavigationStarting
        ProgressBar1.Visible = True
        ProgressBar1.Value = 50
        Button5.Visible = False
    End Sub

    ''' <summary>
    ''' NavigationCompleted fires for failed navigations too, and e.IsSuccess is not checked, so the
    ''' bar is hidden and the reload button returns either way.
    ''' </summary>
    Private Sub WebView21_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView21.NavigationCompleted
        ProgressBar1.Value = 100
        ProgressBar1.Visible = False
        Button5.Visible = True
    End Sub

    ''' <summary>
    ''' Same reload pattern for WebView22, using ProgressBar2 and Button6. Button numbers run four
    ''' ahead of the WebView and ProgressBar numbers.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WebView22.CoreWebView2.Reload()
    End Sub
    ''' <summary>
    ''' Changes to the start and completion pair of one pane must keep the same bar and button in
    ''' both handlers.
    ''' </summary>
    Private Sub WebView22_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView22.NavigationStarting
        ProgressBar2.Visible = True
        ProgressBar2.Value = 50
        Button6.Visible = False
    End Sub

    Private Sub WebView22_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView22.NavigationCompleted
        ProgressBar2.Value = 100
        ProgressBar2.Visible = False
        Button6.Visible = True
    End Sub

    ''' <summary>
    ''' WebView23 pairs with ProgressBar3 and Button7.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        WebView23.CoreWebView2.Reload()
    End Sub
    Private Sub WebView23_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView23.NavigationStarting
        ProgressBar3.Visible = True
        ProgressBar3.Value = 50
        Button7.Visible = False
    End Sub

    Private Sub WebView23_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView23.NavigationCompleted
        ProgressBar3.Value = 100
        ProgressBar3.Visible = False
        Button7.Visible = True
    End Sub

    ''' <summary>
    ''' WebView24 pairs with ProgressBar4 and Button8.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        WebView24.CoreWebView2.Reload()
    End Sub
    Private Sub WebView24_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView24.NavigationStarting
        ProgressBar4.Visible = True
        ProgressBar4.Value = 50
        Button8.Visible = False
    End Sub

    Private Sub WebView24_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView24.NavigationCompleted
        ProgressBar4.Value = 100
        ProgressBar4.Visible = False
        Button8.Visible = True
    End Sub

    ''' <summary>
    ''' WebView25 pairs with ProgressBar5 and Button9.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        WebView25.CoreWebView2.Reload()
    End Sub
    Private Sub WebView25_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView25.NavigationStarting
        ProgressBar5.Visible = True
        ProgressBar5.Value = 50
        Button9.Visible = False
    End Sub

    Private Sub WebView25_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView25.NavigationCompleted
        ProgressBar5.Value = 100
        ProgressBar5.Visible = False
        Button9.Visible = True
    End Sub

    ''' <summary>
    ''' WebView26 pairs with ProgressBar6 and Button10.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        WebView26.CoreWebView2.Reload()
    End Sub
    Private Sub WebView26_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView26.NavigationStarting
        ProgressBar6.Visible = True
        ProgressBar6.Value = 50
        Button10.Visible = False
    End Sub

    Private Sub WebView26_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView26.NavigationCompleted
        ProgressBar6.Value = 100
        ProgressBar6.Visible = False
        Button10.Visible = True
    End Sub

    ''' <summary>
    ''' WebView27 pairs with ProgressBar7 and Button11.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        WebView27.CoreWebView2.Reload()
    End Sub
    Private Sub WebView27_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView27.NavigationStarting
        ProgressBar7.Visible = True
        ProgressBar7.Value = 50
        Button11.Visible = False
    End Sub

    Private Sub WebView27_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView27.NavigationCompleted
        ProgressBar7.Value = 100
        ProgressBar7.Visible = False
        Button11.Visible = True
    End Sub

    ''' <summary>
    ''' WebView28 pairs with ProgressBar8 and Button12, the last pane of the set.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        WebView28.CoreWebView2.Reload()
    End Sub
    Private Sub WebView28_NavigationStarting(sender As Object, e As CoreWebView2NavigationStartingEventArgs) Handles WebView28.NavigationStarting
        ProgressBar8.Visible = True
        ProgressBar8.Value = 50
        Button12.Visible = False
    End Sub

    ''' <summary>
    ''' Completion restores Button12, matching the hide in WebView28_NavigationStarting.
    ''' </summary>
    Private Sub WebView28_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WebView28.NavigationCompleted
        ProgressBar8.Value = 100
        ProgressBar8.Visible = False
        Button12.Visible = True
    End Sub
End Class
