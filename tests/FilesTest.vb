''' <summary>
''' The files of the case (ListView1) and the writing files (ListView2), opened in Form2 or in the
''' programs' stand-in, and the writing files' context menu.
''' </summary>
Public Class FilesTest
    ''' <summary>A folder of the case, holding one file of each kind, picked in ListBox3.</summary>
    Private Shared Function CartellaDellaPratica(f As Global.socialmanager.Form1) As String
        ' Writes real images of 4 by 3 pixels, because Form2 loads them. The documents are left
        ' empty, because they are only handed on by path.
        Dim cartella = NuovaCartella()
        For Each formato In {ImageFormat.Png, ImageFormat.Jpeg, ImageFormat.Gif}
            Using immagine As New Bitmap(4, 3)
                ' ImageFormat.Jpeg.ToString() gives "Jpeg", so that extension is spelled jpg by
                ' hand; Png and Gif give png and gif after ToLower.
                immagine.Save(Path.Combine(cartella, "foto." & If(formato Is ImageFormat.Jpeg, "jpg", formato.ToString().ToLower())), formato)
            End Using
        Next
        ' "atto uno.docx" checks a path with a space. "appunti.doc.txt" checks that only the last
        ' extension counts, and the second test expects that file to be refused.
        For Each nome In {"sentenza.pdf", "atto.docx", "atto uno.docx", "conti.xlsx", "appunti.doc.txt"}
            File.WriteAllText(Path.Combine(cartella, nome), "")
        Next
        ' The path is set before the click, so the folder dialog that Rispondi closes with OK
        ' returns this folder and Button1 adds it to ListBox3.
        f.FolderBrowserDialog1.SelectedPath = cartella
        Rispondi(AddressOf f.Button1.PerformClick)
        ' Selecting the folder is what lists its files in ListView1.
        f.ListBox3.SelectedIndex = 0
        Return cartella
    End Function

    <Fact>
    Public Sub La_cartella_scelta_mostra_i_suoi_files()
        Esegui(
            Sub()
                Dim f = Principale()
                CartellaDellaPratica(f)
                ' Names are sorted by ordinal, so the check does not depend on the order the
                ' folder listing gives.
                Assert.Equal({"appunti.doc.txt", "atto uno.docx", "atto.docx", "foto.gif", "foto.jpg", "foto.png", "sentenza.pdf"},
                             f.ListView1.Items.Cast(Of ListViewItem)().Select(Function(v) v.Text).OrderBy(Function(t) t, StringComparer.Ordinal))
                ' There is one small image per file: seven files, seven images.
                Assert.Equal(7, f.ListView1.SmallImageList.Images.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub Ogni_file_si_apre_nel_suo_programma()
        Esegui(
            Sub()
                Dim f = Principale()
                Dim cartella = CartellaDellaPratica(f)
                Dim registro = NuovoRegistro()
                ' Aperto returns the first new line of the report. The expected line names the
                ' program and joins the folder and the file name with a slash.
                Assert.Equal("Microsoft Word: " & cartella & "/atto.docx", Aperto(registro, Sub() Scegli(f.ListView1, "atto.docx")))
                Assert.Equal("Microsoft Word: " & cartella & "/atto uno.docx", Aperto(registro, Sub() Scegli(f.ListView1, "atto uno.docx")))
                Assert.Equal("Adobe Acrobat: " & cartella & "/sentenza.pdf", Aperto(registro, Sub() Scegli(f.ListView1, "sentenza.pdf")))
                For Each nome In {"foto.png", "foto.jpg", "foto.gif"}
                    Scegli(f.ListView1, nome)
                    ' Each image opens in the default Form2, titled with the file name and holding
                    ' the 4 by 3 image that CartellaDellaPratica wrote.
                    Dim visore = Global.socialmanager.My.MyProject.Forms.Form2
                    Assert.Equal(nome, visore.Text)
                    Assert.Equal(New Size(4, 3), visore.PictureBox1.Image.Size)
                Next
                Assert.Equal("Estensione del file non riconosciuto", Rispondi(Sub() Scegli(f.ListView1, "appunti.doc.txt")))
            End Sub)
    End Sub

    <Fact>
    Public Sub Senza_il_programma_il_file_non_si_apre()
        Esegui(
            Sub()
                Dim f = Principale()
                CartellaDellaPratica(f)
                Dim dati = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
                ' Environment variables belong to the whole process, which is why the old value,
                ' Nothing included, is put back in Finally. With XDG_DATA_HOME on a new empty
                ' folder, the freedesktop per-user data holds nothing, and opening atto.docx must
                ' end in the program's error message.
                Environment.SetEnvironmentVariable("XDG_DATA_HOME", NuovaCartella())
                Try
                    Assert.Equal("Errore nell'apertura del File", Rispondi(Sub() Scegli(f.ListView1, "atto.docx")))
                Finally
                    Environment.SetEnvironmentVariable("XDG_DATA_HOME", dati)
                End Try
            End Sub)
    End Sub

    ''' <summary>Two Word files, in folders of their own, added to the writing files with Button2.</summary>
    Private Shared Function FilesDiScrittura(f As Global.socialmanager.Form1) As String()
        ' Each file gets a folder of its own, so Apri percorso file must open a different folder
        ' for each; .docx and .doc both go to Word.
        Dim scritti = {Path.Combine(NuovaCartella(), "ricorso.docx"), Path.Combine(NuovaCartella(), "memoria.doc")}
        For Each scritto In scritti
            File.WriteAllText(scritto, "")
            Rispondi(AddressOf f.Button2.PerformClick,
                     compila:=Sub(dialogo)
                                  ' The dialog's one editable combo box takes the file name.
                                  ' Writing the full path there and pressing the dialog's accept
                                  ' button picks that file.
                                  dialogo.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = scritto
                                  dialogo.AcceptButton.PerformClick()
                              End Sub)
        Next
        Return scritti
    End Function

    ''' <summary>
    ''' Opens the writing file scritto with a double-click, then its context menu's Info percorso
    ''' file and Apri percorso file; checks the path shown and what the programs' stand-in opened.
    ''' </summary>
    Private Shared Sub ApriConIlMenu(f As Global.socialmanager.Form1, scritto As String)
        ' A new report is made for each file, so Aperto reads only the lines this call causes.
        Dim registro = NuovoRegistro()
        Scegli(f.ListView2, Path.GetFileName(scritto))
        ' The double-click opens the item that Scegli selected, so it must land on scritto.
        Assert.Equal("Microsoft Word: " & scritto, Aperto(registro, Sub() DoppioClic(f.ListView2)))
        ' ToolStripItem.Visible reads False while its menu is not shown, so the menu is opened
        ' before the check.
        f.ListView2.ContextMenuStrip.Show(f.ListView2, New Point(5, 5))
        Assert.True(f.InfoPercorsoFileToolStripMenuItem.Visible)
        ' Info percorso file shows the file's full path as the message text.
        Assert.Equal(scritto, Rispondi(AddressOf f.InfoPercorsoFileToolStripMenuItem.PerformClick))
        Assert.Equal("Esplora risorse: " & Path.GetDirectoryName(scritto), Aperto(registro, AddressOf f.ApriPercorsoFileToolStripMenuItem.PerformClick))
        ' The menu is closed here, so the next call's Show starts from a closed menu.
        f.ListView2.ContextMenuStrip.Close()
    End Sub

    <Fact>
    Public Sub I_files_di_scrittura_si_aprono_e_il_menu_segue_ciascuno()
        Esegui(
            Sub()
                Dim f = Principale()
                Dim scritti = FilesDiScrittura(f)
                ' Items keep the order in which they were added.
                Assert.Equal({"ricorso.docx", "memoria.doc"}, f.ListView2.Items.Cast(Of ListViewItem)().Select(Function(v) v.Text))
                For Each scritto In scritti
                    ApriConIlMenu(f, scritto)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Rimosso_il_primo_il_secondo_tiene_il_suo_percorso()
        Esegui(
            Sub()
                Dim f = Principale()
                Dim scritti = FilesDiScrittura(f)
                Scegli(f.ListView2, "ricorso.docx")
                f.ListView2.ContextMenuStrip.Show(f.ListView2, New Point(5, 5))
                ' The question names the file, and answering Yes removes the item.
                Assert.Equal("Sei sicuro di voler rimuovere dall'elenco ricorso.docx?",
                             Rispondi(AddressOf f.RimuoviDallelencoToolStripMenuItem.PerformClick, DialogResult.Yes))
                f.ListView2.ContextMenuStrip.Close()
                Assert.Equal({"memoria.doc"}, f.ListView2.Items.Cast(Of ListViewItem)().Select(Function(v) v.Text))
                ' scritti(1) is checked after the first item is gone, so its double-click and menu
                ' must still use memoria.doc's own path and folder.
                ApriConIlMenu(f, scritti(1))
            End Sub)
    End Sub
End Class
