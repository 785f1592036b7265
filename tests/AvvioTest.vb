''' <summary>The start, the eight browser panes and the menu entries of Form1.</summary>
Public Class AvvioTest
    ''' <summary>
    ''' Expected Source of each of the eight panes, in tab order. The first test appends
    ''' "|True|False" to each one: the reload button is shown and the progress bar is hidden once
    ''' the page has loaded.
    ''' </summary>
    Private Shared ReadOnly indirizzi As String() = {"https://www.studio-legale.example/", "https://www.facebook.com/",
        "https://www.instagram.com/", "https://www.tiktok.com/", "https://it.linkedin.com/", "https://www.youtube.com/",
        "https://twitter.com/", "https://web.whatsapp.com/"}

    ''' <summary>Pane i of Form1 (0 to 7), with its reload button and progress bar.</summary>
    Private Shared Function Pannello(f As Global.socialmanager.Form1, i As Integer) As (Browser As Microsoft.Web.WebView2.WinForms.WebView2, Ricarica As Button, Barra As ProgressBar)
        ' Each tab page must hold exactly one browser, one button and one progress bar, since
        ' Single throws otherwise. A pane laid out differently therefore fails here rather than in
        ' an assertion.
        Dim pagina = f.TabControl1.TabPages(i)
        Return (pagina.Controls.OfType(Of Microsoft.Web.WebView2.WinForms.WebView2)().Single(),
                pagina.Controls.OfType(Of Button)().Single(), pagina.Controls.OfType(Of ProgressBar)().Single())
    End Function

    <Fact>
    Public Sub Avvio_mostra_la_prima_pratica_e_le_otto_pagine_caricate()
        Esegui(
            Sub()
                ' Entries come in order: one summary line, then two front-most checks, then one
                ' line per pane. This is why the assertions below use Skip(1) and Skip(3).
                Dim visto As New List(Of String)
                Dim controlla As EventHandler = Nothing
                controlla =
                    Sub()
                        ' Application.Idle fires whenever the message loop started by Main runs
                        ' out of messages, and the DoEvents below would fire it again. The handler
                        ' therefore removes itself first, so the checks run once.
                        RemoveHandler Application.Idle, controlla
                        Dim f = Global.socialmanager.My.MyProject.Forms.Form1
                        visto.Add(f.Text & "|" & f.ComboBox1.Text & "|" & f.TextBox1.Text & "|" & f.TabControl1.TabCount)
                        For Each c As Control In {f.Button2, f.ListView2}
                            ' GetChildAtPoint returns the top-most child at the centre, so the
                            ' entry is True only when no other control of Form1 covers that point.
                            Dim centro = New Point(c.Left + c.Width \ 2, c.Top + c.Height \ 2)
                            visto.Add(c.Name & " davanti: " & (f.GetChildAtPoint(centro) Is c))
                        Next
                        For i = 0 To 7
                            ' Selecting the tab and pumping messages lets the page be created and
                            ' shown before its browser, button and bar are read.
                            f.TabControl1.SelectedIndex = i
                            Application.DoEvents()
                            Dim p = Pannello(f, i)
                            visto.Add(p.Browser.Source.ToString() & "|" & p.Ricarica.Visible & "|" & p.Barra.Visible)
                        Next
                        ' Closing the main form ends the message loop, so Main returns and the
                        ' assertions run on the data gathered here.
                        f.Close()
                    End Sub
                AddHandler Application.Idle, controlla
                Global.socialmanager.Programma.Main()
                ' The expected summary is the form title, the case code in ComboBox1, the client
                ' in TextBox1 and eight tabs.
                Assert.Equal("Social Manager|1111-78904578A|Cliente1|8", visto(0))
                Assert.Equal({"Button2 davanti: True", "ListView2 davanti: True"}, visto.Skip(1).Take(2))
                Assert.Equal(indirizzi.Select(Function(a) a & "|True|False"), visto.Skip(3))
            End Sub)
    End Sub

    <Fact>
    Public Sub Il_pulsante_di_ricarica_naviga_di_nuovo_la_sua_pagina()
        Esegui(
            Sub()
                Dim f = Principale()
                f.TabControl1.SelectedIndex = 1
                Dim p = Pannello(f, 1)
                Dim navigazioni As New List(Of String)
                ' The stub raises both events synchronously inside the click, so navigazioni is
                ' complete when PerformClick returns. At the start of navigation the reload button
                ' must be hidden and the bar shown.
                AddHandler p.Browser.NavigationStarting, Sub() navigazioni.Add("inizio " & p.Ricarica.Visible & " " & p.Barra.Visible)
                AddHandler p.Browser.NavigationCompleted, Sub() navigazioni.Add("fine " & p.Browser.Source.ToString())
                p.Ricarica.PerformClick()
                ' Reloading keeps the pane's address, so the completed navigation reports the same
                ' facebook address.
                Assert.Equal({"inizio False True", "fine https://www.facebook.com/"}, navigazioni)
                Assert.True(p.Ricarica.Visible)
                Assert.False(p.Barra.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Le_voci_non_disponibili_avvisano_e_informazioni_mostra_la_versione()
        Esegui(
            Sub()
                Dim f = Principale()
                For Each voce As ToolStripItem In {f.ArchivioPraticheToolStripMenuItem, f.ArchivioClientiToolStripMenuItem,
                                                    f.ImpostazioniToolStripMenuItem, f.GuidaAllutilizzoToolStripMenuItem}
                    ' Rispondi closes the message box with OK and returns its text, so each entry
                    ' must show exactly this notice.
                    Assert.Equal("Funzione non disponibile in questa versione", Rispondi(AddressOf voce.PerformClick))
                Next
                Assert.Equal("Funzione non disponibile in questa versione", Rispondi(AddressOf f.Button4.PerformClick))
                ' Only the opening of the information text is checked.
                Assert.StartsWith("Questa è una versione dimostrativa (vers. 1.0.0) del software.",
                                  Rispondi(AddressOf f.InformazioniSuSocialManagerToolStripMenuItem.PerformClick))
            End Sub)
    End Sub
End Class
