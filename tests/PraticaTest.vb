''' <summary>
''' The data of each case: its codes of interest (Form4), their chosen articles (Form5) with
''' their notes, and its folders.
''' </summary>
Public Class PraticaTest
    ''' <summary>
    ''' GetItemText gives the text shown for each item whatever its type, so the lists can be
    ''' compared with string arrays.
    ''' </summary>
    Private Shared Function Voci(elenco As ListBox) As String()
        Return elenco.Items.Cast(Of Object)().Select(Function(v) elenco.GetItemText(v)).ToArray()
    End Function

    ''' <summary>Articoli (Form5) opened with a double-click on codice, in ListBox1 of Form1.</summary>
    Private Shared Function ApriArticoli(f As Global.socialmanager.Form1, codice As String) As Global.socialmanager.Form5
        ' Form5 opens for the code selected in ListBox1. The default instance is returned because
        ' that is the one the double-click shows.
        f.ListBox1.SelectedItem = codice
        DoppioClic(f.ListBox1)
        Return Global.socialmanager.My.MyProject.Forms.Form5
    End Function

    <Fact>
    Public Sub La_seconda_pratica_mostra_le_sue_normative_articoli_e_note()
        Esegui(
            Sub()
                Dim f = Principale()
                ' Kept to check that going back to the first case restores its list.
                Dim prima = Voci(f.ListBox1)
                ' Index 1 is the second case, and changing the case reloads its codes in ListBox1.
                f.ComboBox1.SelectedIndex = 1
                Assert.Equal({"Codice Penale", "Codice dell'amministrazione digitale"}, Voci(f.ListBox1))
                f.ListBox1.SelectedItem = "Codice Penale"
                Assert.Equal({"Art. 2 - Successione di leggi penali", "Art. 5 - Ignoranza della legge penale"}, Voci(f.ListBox2))
                ' Selecting an article shows its note in RichTextBox1.
                f.ListBox2.SelectedIndex = 0
                Assert.Equal("Il penale, quindi, decade!", f.RichTextBox1.Text)
                ' Back on the first case, its codes return. Nothing is selected there, so the
                ' articles list and the note are empty.
                f.ComboBox1.SelectedIndex = 0
                Assert.Equal(prima, Voci(f.ListBox1))
                Assert.Empty(Voci(f.ListBox2))
                Assert.Equal("", f.RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Le_normative_scelte_in_Form4_restano_alla_pratica()
        Esegui(
            Sub()
                Dim f = Principale()
                ' Button3 opens Form4, whose boxes start unticked for the first case.
                f.Button3.PerformClick()
                Dim scelta = Global.socialmanager.My.MyProject.Forms.Form4
                Assert.False({scelta.CheckBox1, scelta.CheckBox2, scelta.CheckBox3, scelta.CheckBox4, scelta.CheckBox5}.Any(Function(c) c.Checked))
                ' CheckBox3 is ticked before CheckBox1, yet the list below shows Codice Civile
                ' first, so the order follows the boxes and not the clicks.
                scelta.CheckBox3.Checked = True
                scelta.CheckBox1.Checked = True
                ' Button1 confirms, and the ticked codes become the case's list in ListBox1.
                scelta.Button1.PerformClick()
                Assert.Equal({"Codice Civile", "Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1))
                f.ListBox1.SelectedItem = "Codice delle Comunicazioni Elettroniche"
                Assert.Equal({"Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica",
                              "Art. 5 - Regioni ed Enti locali"}, Voci(f.ListBox2))
                ' Index 1 is the second article, and its note is the one checked.
                f.ListBox2.SelectedIndex = 1
                Assert.Equal("L'accusa vorrebbe invalidare questo articolo (?)", f.RichTextBox1.Text)

                ' Opened again, it ticks the two codes; the one unticked leaves the case.
                f.Button3.PerformClick()
                ' Read again after the click, so the checks use the Form4 instance it shows now.
                scelta = Global.socialmanager.My.MyProject.Forms.Form4
                Assert.Equal({True, False, True, False, False}, {scelta.CheckBox1.Checked, scelta.CheckBox2.Checked,
                             scelta.CheckBox3.Checked, scelta.CheckBox4.Checked, scelta.CheckBox5.Checked})
                ' Unticking CheckBox1 and confirming removes Codice Civile from the case.
                scelta.CheckBox1.Checked = False
                scelta.Button1.PerformClick()
                Assert.Equal({"Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1))
                ' Switching away and back reloads the list from the case's data, which shows the
                ' removal was stored and not only displayed.
                f.ComboBox1.SelectedIndex = 1
                f.ComboBox1.SelectedIndex = 0
                Assert.Equal({"Codice delle Comunicazioni Elettroniche"}, Voci(f.ListBox1))
            End Sub)
    End Sub

    <Fact>
    Public Sub Gli_articoli_scelti_in_Form5_restano_alla_normativa()
        Esegui(
            Sub()
                Dim f = Principale()
                f.ComboBox1.SelectedIndex = 1
                ' Codice Penale of the second case starts with indices 1 and 4 ticked (Art. 2 and
                ' Art. 5), matching ListBox2 in the first test.
                Dim articoli = ApriArticoli(f, "Codice Penale")
                ' Label1 names the code whose articles are shown.
                Assert.Equal("Codice Penale", articoli.Label1.Text)
                Assert.Equal({1, 4}, articoli.CheckedListBox1.CheckedIndices.Cast(Of Integer)())
                ' Selecting an article, even one that is not ticked, shows its text in
                ' RichTextBox1.
                articoli.CheckedListBox1.SelectedIndex = 2
                Assert.StartsWith("La legge penale italiana obbliga", articoli.RichTextBox1.Text)
                ' Ticking index 0 adds Art. 1. Button1 then saves, and ListBox2 lists the three
                ' ticked articles in item order.
                articoli.CheckedListBox1.SetItemChecked(0, True)
                articoli.Button1.PerformClick()
                Dim scelti = {"Art. 1 - Reati e pene: disposizione espressa di legge", "Art. 2 - Successione di leggi penali",
                              "Art. 5 - Ignoranza della legge penale"}
                Assert.Equal(scelti, Voci(f.ListBox2))
                ' Changing the code, and below changing the case, reloads ListBox2 from stored
                ' data, so the same three articles must come back each time.
                f.ListBox1.SelectedItem = "Codice dell'amministrazione digitale"
                f.ListBox1.SelectedItem = "Codice Penale"
                Assert.Equal(scelti, Voci(f.ListBox2))
                f.ComboBox1.SelectedIndex = 0
                f.ComboBox1.SelectedIndex = 1
                f.ListBox1.SelectedItem = "Codice Penale"
                Assert.Equal(scelti, Voci(f.ListBox2))

                ' Chiudi senza salvare keeps what was stored.
                articoli = ApriArticoli(f, "Codice Penale")
                ' Button2 closes without saving, so unticking Art. 1 here leaves the stored three.
                articoli.CheckedListBox1.SetItemChecked(0, False)
                articoli.Button2.PerformClick()
                Assert.Equal(scelti, Voci(f.ListBox2))
            End Sub)
    End Sub

    <Fact>
    Public Sub Piu_articoli_degli_spazi_previsti_restano_tutti()
        Esegui(
            Sub()
                Dim f = Principale()
                f.ComboBox1.SelectedIndex = 1
                Dim articoli = ApriArticoli(f, "Codice dell'amministrazione digitale")
                ' Ticks every article the code offers, however many there are.
                For i = 0 To articoli.CheckedListBox1.Items.Count - 1
                    articoli.CheckedListBox1.SetItemChecked(i, True)
                Next
                articoli.Button1.PerformClick()
                f.ListBox1.SelectedItem = "Codice Penale"
                f.ListBox1.SelectedItem = "Codice dell'amministrazione digitale"
                ' After switching the code away and back, all seven stored articles are listed,
                ' the last being Art. 5bis at index 6.
                Assert.Equal(7, f.ListBox2.Items.Count)
                Assert.Equal("Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)", f.ListBox2.Items(6))
            End Sub)
    End Sub

    <Fact>
    Public Sub Senza_normativa_scelta_Form5_avvisa()
        Esegui(
            Sub()
                Dim f = Principale()
                f.ComboBox1.SelectedIndex = 1
                ' Setting the index to -1 clears the selection, so the double-click finds no code
                ' and Form5 must show the notice instead of opening.
                f.ListBox1.SelectedIndex = -1
                Assert.Equal("Nessuna Normativa selezionata", Rispondi(Sub() DoppioClic(f.ListBox1)))
            End Sub)
    End Sub

    <Fact>
    Public Sub Le_cartelle_aggiunte_restano_alla_loro_pratica()
        Esegui(
            Sub()
                Dim f = Principale()
                Dim prima = NuovaCartella()
                Dim seconda = NuovaCartella()
                ' Each click adds the folder set just before it, because Rispondi closes the
                ' dialog with OK.
                f.FolderBrowserDialog1.SelectedPath = prima
                Rispondi(AddressOf f.Button1.PerformClick)
                f.ComboBox1.SelectedIndex = 1
                ' The second case starts with no folders, so the first folder belongs to the first
                ' case only.
                Assert.Empty(Voci(f.ListBox3))
                f.FolderBrowserDialog1.SelectedPath = seconda
                Rispondi(AddressOf f.Button1.PerformClick)
                ' A folder is selected before the case changes, so the switch also happens with a
                ' selection in ListBox3.
                f.ListBox3.SelectedIndex = 0
                f.ComboBox1.SelectedIndex = 0
                ' After switching back and forth, each case shows only its own folder.
                Assert.Equal({prima}, Voci(f.ListBox3))
                f.ComboBox1.SelectedIndex = 1
                Assert.Equal({seconda}, Voci(f.ListBox3))
            End Sub)
    End Sub
End Class
