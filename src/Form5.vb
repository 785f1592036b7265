''' <summary>
''' Window that lists the articles of the code chosen in Form1.ListBox1, shows an article's text
''' when it is selected, and writes the ticked captions back to Form1.ListBox2. It reads and changes
''' Form1's controls directly. The caption strings link the list, the text lookup and the saved
''' entries. Each caption appears in Form5_Load, in CheckedListBox1_SelectedIndexChanged and, after
''' a save, in ListBox2, and all of these copies must stay identical.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Runs when the window loads. It fills the list for the chosen code, puts that code's heading
    ''' in Label1, then ticks every article whose caption is already in Form1.ListBox2. ListBox2's
    ''' items are only read here, but its selection is moved.
    ''' </summary>
    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ciclo walks Form1.ListBox2 and cx walks CheckedListBox1 in the nested loops below.
        Dim ciclo As Integer = 0, cx As Integer = 0

        'Inserimico della RichTextBox

        '###############################################
        ' Inserimento degli articoli di legge nella Listbox
        '###############################################

        CheckedListBox1.Items.Clear()
        ' Clear empties the panel of any text it starts with. The selection handler leaves the
        ' text unchanged when no caption matches, so after this call an unmatched selection shows
        ' an empty panel rather than leftover text.
        RichTextBox1.Clear()
        ' With an empty ListBox2 the panel stays hidden until the user first selects an article.
        ' Otherwise the ticking loop below selects articles, and the selection handler makes the
        ' panel visible.
        RichTextBox1.Visible = False
        ' libero i cache

        ciclo = 0
        ' ciclo indexes Form1.ListBox2 from 0 to its Count minus 1, and cx indexes CheckedListBox1
        ' the same way. Both are set to zero again where their loops begin. With an empty ListBox2
        ' the outer loop body never runs, so no article is selected or ticked during Load.
        cx = 0
        ' The displayed text of Form1's current choice picks the article set. These five headings
        ' must match what Form1.ListBox1 shows and the headings tested in
        ' CheckedListBox1_SelectedIndexChanged. Any other text falls to the last branch.
        If Form1.ListBox1.Text = "Codice Civile" Then
            ' Label1 is both the visible heading and the key. The selection handler picks the
            ' article texts by it, and Button1_Click passes it to Form1.ritratta. Set it in every
            ' new branch added here.
            Label1.Text = "Codice Civile"
            ' The order of the Add calls sets each article's index, and Button1_Click saves ticked
            ' captions in that order. Each caption must equal the one tested in the selection
            ' handler, or selecting it shows no new text.
            CheckedListBox1.Items.Add("Art. 1 - Capacità giuridica")
            ' Index 1 of the Codice Civile list. The = comparisons elsewhere are case sensitive
            ' and accent sensitive under the default Option Compare Binary. The accented letters
            ' and the full stop in this caption must therefore be typed the same way here, in the
            ' selection handler and in any saved ListBox2 entry.
            CheckedListBox1.Items.Add("Art. 2 - Maggiore età. Capacità di agire")
            ' Index 2. If Art. 2 and this article are ticked, Button1_Click saves their two
            ' captions in the order 1, 2. The next Load ticks indexes 1 and 2 again, because the
            ' order of these Add calls has not changed.
            CheckedListBox1.Items.Add("Art. 3 - Capacità in materia di lavoro")
            ' Index 3, the shortest Codice Civile caption. Its text in the selection handler is a
            ' single paragraph, so selecting it replaces whatever article was shown before with
            ' one block of text.
            CheckedListBox1.Items.Add("Art. 4 - Commorienza")
            ' Index 4, the last Codice Civile article. When ListBox2 holds at least one entry, the
            ' ticking loop ends each pass with this index selected. The window then opens showing
            ' this article's text, whether or not it is ticked.
            CheckedListBox1.Items.Add("Art. 5 - Atti di disposizione del proprio corpo")
        ElseIf Form1.ListBox1.Text = "Codice Penale" Then
            ' From here on Label1 reads "Codice Penale". Every later selection in this window is
            ' looked up in the Codice Penale branch of the handler, even for a caption that also
            ' exists under another code.
            Label1.Text = "Codice Penale"
            ' Index 0. The colon inside the caption is ordinary text. The handler compares the
            ' whole caption, so a saved entry that stops at the colon matches nothing and is
            ' ignored during the ticking loop.
            CheckedListBox1.Items.Add("Art. 1 - Reati e pene: disposizione espressa di legge")
            ' Index 1. The text this caption selects joins its paragraphs with a single vbCr and
            ' ends with case references after three vbCr. It is the longest Codice Penale text,
            ' yet it is still set in one assignment that replaces the panel's content.
            CheckedListBox1.Items.Add("Art. 2 - Successione di leggi penali")
            ' Index 2. With Codice Penale open and only this article ticked, Button1_Click leaves
            ' ListBox2 with exactly this one caption. Any entry saved earlier for another code is
            ' dropped by the Clear that runs first.
            CheckedListBox1.Items.Add("Art. 3 - Obbligatorietà della legge penale")
            ' Index 3. The full stop between the two parts of the caption belongs to the key.
            ' Renaming either part here without the same change in the handler leaves this article
            ' with no text when selected.
            CheckedListBox1.Items.Add("Art. 4 - Cittadino italiano. Territorio dello Stato")
            ' Index 4, the last article, so after restoring ticks the window shows this article's
            ' short text. That text is one sentence followed by a reference line after two empty
            ' lines.
            CheckedListBox1.Items.Add("Art. 5 - Ignoranza della legge penale")
        ElseIf Form1.ListBox1.Text = "Codice delle Comunicazioni Elettroniche" Then
            ' Label1 takes the longest heading of the five. The handler compares it in full, so it
            ' must stay character-for-character equal to the heading tested there and to the text
            ' Form1.ListBox1 shows.
            Label1.Text = "Codice delle Comunicazioni Elettroniche"
            ' Index 0. The same caption is index 0 under Codice dell'amministrazione digitale and
            ' Direttiva Aziendale as well. If it is saved while this code is open, it is ticked
            ' again whichever of those three codes is opened next.
            CheckedListBox1.Items.Add("Art. 1 - Definizioni")
            ' Index 1. This caption differs from Direttiva Aziendale's index 1 caption only by
            ' "Campo" against "Campi". Since the whole string is compared, a saved entry from one
            ' of the two codes does not tick the other.
            CheckedListBox1.Items.Add("Art. 2 - Campo di applicazione")
            ' Index 2. Its text has three numbered paragraphs separated by empty lines, built from
            ' vbCr & vbCr between the literals.
            CheckedListBox1.Items.Add("Art. 3 - Principi generali")
            ' Index 3, the longest caption in this list. The ticking loop needs a saved entry
            ' equal to all of it. The handler tests the same full string before showing the text,
            ' whose lists use single vbCr and whose one note follows after three.
            CheckedListBox1.Items.Add("Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica")
            ' Index 4, the last article of this code, so its text is what the window shows after
            ' Load restores any ticks.
            CheckedListBox1.Items.Add("Art. 5 - Regioni ed Enti locali")
        ElseIf Form1.ListBox1.Text = "Codice dell'amministrazione digitale" Then
            ' The apostrophe sits inside a double-quoted literal, so Visual Basic does not read it
            ' as the start of a comment. The same holds for every caption and text here that
            ' contains one.
            Label1.Text = "Codice dell'amministrazione digitale"
            ' Index 0, the second of the three "Art. 1 - Definizioni" captions. With this heading
            ' in Label1, selecting it shows the definitions text of this code, not the one of the
            ' electronic communications code.
            CheckedListBox1.Items.Add("Art. 1 - Definizioni")
            ' Index 1. The text it selects has footnote markers such as (35) in its paragraphs,
            ' and the notes with those numbers come after three vbCr. The numbers are only text;
            ' nothing links a marker to its note.
            CheckedListBox1.Items.Add("Art. 2 - Finalità e ambito di applicazione")
            ' Index 2. Like the heading, this caption holds an apostrophe inside the literal. The
            ' handler's comparison string spells it the same way, so selecting the article finds
            ' its text.
            CheckedListBox1.Items.Add("Art. 3 - Diritto all'uso delle tecnologie")
            ' The markers "(57) (50)" are part of the caption and are compared as written, both by
            ' the selection handler and against saved ListBox2 entries. Removing them in one place
            ' only breaks the match.
            CheckedListBox1.Items.Add("Art. 3bis - Identità digitale e Domicilio digitale (57) (50)")
            ' The trailing numbers in this caption and the next two are compared text as well.
            CheckedListBox1.Items.Add("Art. 4 - Partecipazione al procedimento amministrativo informatico (1)")
            ' Index 5. The marker (68) in this caption is the number of the first note at the end
            ' of the text this caption selects. For this article the caption and the body follow
            ' one numbering.
            CheckedListBox1.Items.Add("Art. 5 - Effettuazione di pagamenti con modalità informatiche (68)")
            ' Index 6, the last of seven articles, the largest list here. Restoring two saved
            ' entries therefore makes 2 × 7 = 14 SetSelected calls on CheckedListBox1. The marker
            ' (1) repeats the one in the index 4 caption, but the titles differ, so the two keys
            ' stay distinct.
            CheckedListBox1.Items.Add("Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)")
        ElseIf Form1.ListBox1.Text = "Direttiva Aziendale" Then
            ' Label1 becomes the heading of the smallest set, two articles at indexes 0 and 1.
            ' Button1_Click can therefore save at most two captions while this code is open.
            Label1.Text = "Direttiva Aziendale"
            ' "Art. 1 - Definizioni" is also a caption under two other codes. ListBox2 stores bare
            ' captions with no code attached, so a saved "Art. 1 - Definizioni" ticks that article
            ' in whichever of these codes is opened.
            CheckedListBox1.Items.Add("Art. 1 - Definizioni")
            ' Index 1 and the last article of this set. After Load restores ticks, the panel shows
            ' its list of seven lines, joined by single vbCr.
            CheckedListBox1.Items.Add("Art. 2 - Campi di applicazione")
        Else
            ' Close does not leave this Sub. The message box is still shown and the check below
            ' still runs, but CheckedListBox1 is empty on this path, so nothing gets ticked.
            Me.Close()
            ' MsgBox is modal, so Load waits here until the user dismisses it, and only then
            ' reaches the Label1 test. vbCritical shows the error icon, and the third argument is
            ' the box title.
            MsgBox("Nessuna Normativa selezionata", vbCritical, "Legal Platform")
        End If

        ' Each branch above sets a non-empty heading, and the last branch leaves the designer text
        ' in Label1.
        If Label1.Text <> "" Then
            ' La finestra ha richiamato una normativa selezionata
            ' caricamento degli articoli già salvati e checked disattivi

            ciclo = 0
            ' Restores earlier ticks. Every saved entry is compared with every article, so the
            ' work is entries times articles, with at most seven articles per code here.
            While ciclo < Form1.ListBox2.Items.Count
                ' The comparison below reads SelectedItem rather than Items(ciclo), so the entry
                ' has to be selected first. This moves the selection in Form1's list, and it is
                ' not put back afterwards.
                Form1.ListBox2.SetSelected(ciclo, True)

                ' Reset for every saved entry so each one is compared with the whole article list.
                cx = 0
                ' The inner loop runs CheckedListBox1.Items.Count times for each saved entry.
                ' Opening Codice Penale with two saved entries gives 5 + 5 = 10 passes. Each saved
                ' caption can tick at most one index, because the captions within one code are all
                ' different.
                While cx < CheckedListBox1.Items.Count
                    ' Each call raises SelectedIndexChanged, which makes RichTextBox1 visible and
                    ' loads that article's text. When ListBox2 has entries, the window therefore
                    ' opens showing the text of the last article in the list. The cx < Count bound
                    ' keeps the index in range, since SetSelected throws for an index outside the
                    ' list.
                    CheckedListBox1.SetSelected(cx, True)
                    ' The whole caption is compared. A saved entry that equals no caption is
                    ' ignored, and one that occurs twice in ListBox2 just ticks the same article
                    ' again.
                    If Form1.ListBox2.GetItemText(Form1.ListBox2.SelectedItem) = CheckedListBox1.Items(cx).ToString Then
                        ' Ticking is separate from the selection made above, so the check state
                        ' only changes here.
                        CheckedListBox1.SetItemCheckState(cx, CheckState.Checked)
                    End If

                    ' Items are added only in the branches above and nothing inside this loop adds
                    ' or removes any. Count therefore stays fixed while the loop runs, and cx
                    ' stops right after the last index.
                    cx = cx + 1
                End While

                ' Nothing in this loop, nor in the handler it triggers, changes ListBox2's items.
                ' The outer loop therefore visits each saved entry exactly once. SelectedItem
                ' reports the entry at ciclo only while ListBox2 allows one selection at a time;
                ' in a multi-select mode it reports the selected entry with the lowest index.
                ciclo = ciclo + 1
            End While

        End If

    End Sub

    ''' <summary>
    ''' Raised for every selection change, not just user clicks: the SetSelected calls made while
    ''' loading and while saving trigger it too. The text is picked in two steps: Label1 names the
    ''' code, then the caption of the selected item names the article. When nothing matches, the
    ''' panel is made visible but keeps its previous text.
    ''' </summary>
    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CheckedListBox1.SelectedIndexChanged
        ' Qui viene aggiornato il richtextbox
        ' mediante la selezione della CHECKEDLISTBOX1

        RichTextBox1.Visible = True

        '************************************
        ' Codice Civile
        '************************************
        If Label1.Text = "Codice Civile" Then
            ' The captions in this chain repeat those added for Codice Civile in Form5_Load. A
            ' caption changed only there leaves its article without text.
            If CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 1 - Capacità giuridica" Then
                ' In these texts vbCr & vbCr leaves an empty line between paragraphs, and the
                ' notes follow after three.
                RichTextBox1.Text = "La capacità giuridica si acquista dal momento della nascita." & vbCr & vbCr &
                    "I diritti che la legge riconosce a favore del concepito sono subordinati all'evento della nascita." & vbCr & vbCr & vbCr &
                    "[Le limitazioni alla capacità giuridica derivanti dall'appartenenza a daterminate razze sono stabilite da leggi speciali.] (1)" & vbCr & vbCr &
                    "(1) Comma abrogato dal D.Lgs.Lgt. 14 settembre 1944, n. 287"
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 2 - Maggiore età. Capacità di agire" Then
                ' Setting Text replaces the panel's whole content, so only one article is shown at
                ' a time. This text has two paragraphs with an empty line between them and no
                ' notes.
                RichTextBox1.Text = "La maggiore età è fissata al compimento del diciottesimo anno. Con la maggiore età si acquista la capacità di compiere tutti gli atti per i quali non sia stabilita una età diversa." & vbCr & vbCr &
                    "Sono salve le leggi speciali che stabiliscono un'età inferiore in materia di capacità a prestare il proprio lavoro. In tal caso il minore è abilitato all'esercizio dei diritti e delle azioni che dipendono dal contratto di lavoro."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 3 - Capacità in materia di lavoro" Then
                ' Same layout as the previous article, two parts separated by one empty line. The
                ' note line is plain text that belongs to the literal, not a separate element.
                RichTextBox1.Text = "Il minore che ha compiuto gli anni diciotto può prestare il proprio lavoro, stipulare i relativi contratti ed esercitare i diritti e le azioni che ne dipendono, salve le leggi speciali che stabiliscono un'età inferiore." & vbCr & vbCr &
                    "(1) Articolo abrogato dalla Legge 8 marzo 1975, n. 39."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 4 - Commorienza" Then
                ' A single-paragraph text. If this caption were edited only in Form5_Load,
                ' selecting the article would leave the panel showing the previous article's text,
                ' since no branch matches.
                RichTextBox1.Text = "Quando un effetto giuridico dipende dalla sopravvivenza di una persona a un'altra e non consta quale di esse sia morta prima, tutte si considerano morte nello stesso momento."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 5 - Atti di disposizione del proprio corpo" Then
                ' The last Codice Civile text. Because Load ends each ticking pass on the last
                ' index, this is the text shown when the window opens with saved entries for this
                ' code.
                RichTextBox1.Text = "Gli atti di disposizione del proprio corpo sono vietati quando cagionino una diminuzione permanente della integrità fisica, o quando siano altrimenti contrari alla legge, all'ordine pubblico o al buon costume."
            End If

            '************************************
            ' Codice Penale
            '************************************
        ElseIf Label1.Text = "Codice Penale" Then
            ' Same caption set as the Codice Penale branch of Form5_Load.
            If CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 1 - Reati e pene: disposizione espressa di legge" Then
                ' A single sentence with no line breaks. This text is shown when index 0 of Codice
                ' Penale is selected, and Button1_Click shows it on its first pass.
                RichTextBox1.Text = "Nessuno può essere punito per un fatto che non sia espressamente preveduto come reato dalla legge, né con pene che non siano da essa stabilite."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 2 - Successione di leggi penali" Then
                ' Paragraphs in this article are joined by a single vbCr, so they follow without
                ' an empty line between them.
                RichTextBox1.Text = "Nessuno può essere punito per un fatto che, secondo la legge del tempo in cui fu commesso, non costituiva reato." & vbCr &
                    "Nessuno può essere punito per un fatto che, secondo una legge posteriore, non costituisce reato; e, se vi è stata condanna, ne cessano l'esecuzione e gli effetti penali." & vbCr &
                    "Se vi è stata condanna a pena detentiva e la legge posteriore prevede esclusivamente la pena pecuniaria, la pena detentiva inflitta si converte immediatamente nella corrispondente pena pecuniaria, ai sensi dell'articolo 135. (1)" & vbCr &
                    "Se la legge del tempo in cui fu commesso il reato e le posteriori sono diverse, si applica quella le cui disposizioni sono più favorevoli al reo, salvo che sia stata pronunciata sentenza irrevocabile." & vbCr &
                    "Se si tratta di leggi eccezionali o temporanee, non si applicano le disposizioni dei capoversi precedenti." & vbCr &
                    "Le disposizioni di questo articolo si applicano altresì nei casi di decadenza e di mancata ratifica di un decreto-legge e nel caso di un decreto-legge convertito in legge con emendamenti. (2)" & vbCr & vbCr &
                    "(1) Comma inserito dall’art. 14 della L. 24 febbraio 2006, n. 85." & vbCr &
                    "(2) La Corte costituzionale, con sentenza del 22 febbraio 1985, n. 51, ha dichiarato l'illegittimità costituzionale del presente comma nella parte in cui rende applicabili alle ipotesi da esso previste le disposizioni contenute nei commi secondo e terzo dello stesso art. 2." & vbCr & vbCr & vbCr &
                    "Cfr. Cassazione penale, SS.UU., sentenza 24 settembre 2018 n° 40986, Corte di Appello di Roma, sez. II, sentenza 19 luglio 2007, Cassazione Penale, sez. V, sentenza 21 novembre 2007, n. 43076 e Cassazione Penale, sez. V, sentenza 27 novembre 2007, n. 44108 in Altalex Massimario."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 3 - Obbligatorietà della legge penale" Then
                ' Two paragraphs joined by one vbCr, so no empty line separates them, unlike the
                ' Codice Civile texts.
                RichTextBox1.Text = "La legge penale italiana obbliga tutti coloro che, cittadini o stranieri, si trovano nel territorio dello Stato , salve le eccezioni stabilite dal diritto pubblico interno o dal diritto internazionale." & vbCr &
                    "La legge penale italiana obbliga altresì tutti coloro che, cittadini o stranieri, si trovano all'estero, ma limitatamente ai casi stabiliti dalla legge medesima o dal diritto internazionale."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 4 - Cittadino italiano. Territorio dello Stato" Then
                ' Two long paragraphs joined by one vbCr. The panel wraps them on its own, because
                ' the literal holds no other breaks.
                RichTextBox1.Text = "Agli effetti della legge penale, sono considerati cittadini italiani i cittadini delle colonie, i sudditi coloniali, gli appartenenti per origine o per elezione ai luoghi soggetti alla sovranità dello Stato e gli apolidi residenti nel territorio dello Stato." & vbCr &
                    "Agli effetti della legge penale, è territorio dello Stato il territorio della Repubblica, quello delle colonie e ogni altro luogo soggetto alla sovranità dello Stato. Le navi e gli aeromobili italiani sono considerati come territorio dello Stato, ovunque si trovino, salvo che siano soggetti, secondo il diritto internazionale, a una legge territoriale straniera."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 5 - Ignoranza della legge penale" Then
                ' The three vbCr leave two empty lines between the rule and the reference line
                ' beneath it. This text is what the window shows after Load restores ticks for
                ' Codice Penale.
                RichTextBox1.Text = "Nessuno può invocare a propria scusa l'ignoranza della legge penale." & vbCr & vbCr & vbCr &
                    "Cfr. Cassazione penale, sez. VI, sentenza 03 agosto 2018 n° 37772."
            End If

            '************************************
            ' Codice delle Comunicazioni Elettroniche
            '************************************
        ElseIf Label1.Text = "Codice delle Comunicazioni Elettroniche" Then
            ' "Art. 1 - Definizioni" is also a caption under Codice dell'amministrazione digitale
            ' and Direttiva Aziendale. Only the Label1 test above decides which of the three texts
            ' is shown.
            If CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 1 - Definizioni" Then
                ' The definitions are one expression: many literals joined with & and line
                ' continuations, assigned once. Each lettered item is followed by vbCr & vbCr
                ' except the opening line, which has a single vbCr. The note marked (1) in the
                ' later items comes at the end after three vbCr.
                RichTextBox1.Text = "1. Ai fini del presente Codice si intende per:" & vbCr &
                    "a) contraente: la persona fisica o giuridica che sia parte di un contratto con il fornitore di servizi di comunicazione elettronica accessibili al pubblico, per la fornitura di tali servizi;" & vbCr & vbCr &
                    "b) accesso: il fatto di rendere accessibili risorse o servizi ad un'altra impresa a determinate condizioni, su base esclusiva o non esclusiva, al fine di fornire servizi di comunicazione elettronica anche quando sono utilizzati per la prestazione di servizi della società dell'informazione o di servizi di radiodiffusione di contenuti. E' compreso tra l'altro, l'accesso agli elementi della rete e alle risorse correlate, che può comportare la connessione di apparecchiature con mezzi fissi o non fissi (ivi compreso, in particolare, l'accesso alla rete locale nonché alle risorse e ai servizi necessari per fornire servizi tramite la rete locale); l'accesso all'infrastruttura fisica, tra cui edifici, condotti e piloni; l'accesso ai pertinenti sistemi software, tra cui i sistemi di supporto operativo; l'accesso a sistemi informativi o banche dati per l'ordinazione preventiva, la fornitura, l'ordinazione, la manutenzione, le richieste di riparazione e la fatturazione; l'accesso ai servizi di traduzione del numero o a sistemi che svolgono funzioni analoghe; l'accesso alle reti fisse e mobili, in particolare per il roaming; l'accesso ai sistemi di accesso condizionato per i servizi di televisione digitale e l'accesso ai servizi di rete virtuale;" & vbCr & vbCr &
                    "c) apparato radio elettrico: un trasmettitore, un ricevitore o un ricetrasmettitore destinato ad essere applicato in una stazione radioelettrica. In alcuni casi l'apparato radioelettrico può coincidere con la stazione stessa;" & vbCr & vbCr &
                    "d) apparecchiature digitali televisive avanzate: i sistemi di apparecchiature di decodifica destinati al collegamento con televisori o sistemi televisivi digitali integrati in grado di ricevere i servizi della televisione digitale interattiva;" & vbCr & vbCr &
                    "e) Application Programming Interface (API): interfaccia software fra applicazioni rese disponibili da emittenti o fornitori di servizi e le risorse delle apparecchiature digitali televisive avanzate per la televisione e i servizi radiofonici digitali;" & vbCr & vbCr &
                    "f) Autorità nazionale di regolamentazione: l'Autorità per le garanzie nelle comunicazioni, di seguito denominata Autorità;" & vbCr & vbCr &
                    "g) autorizzazione generale: il regime giuridico che disciplina la fornitura di reti o di servizi di comunicazione elettronica, anche ad uso privato, ed i relativi obblighi specifici per il settore applicabili a tutti i tipi o a tipi specifici di servizi e di reti di comunicazione elettronica, conformemente al Codice;" & vbCr & vbCr &
                    "h) chiamata: la connessione istituita da un servizio di comunicazione elettronica accessibile al pubblico che consente la comunicazione bidirezionale;" & vbCr & vbCr &
                    "i) Codice: il 'Codice delle comunicazioni elettroniche' per quanto concerne le reti e i servizi di comunicazione elettronica;" & vbCr & vbCr &
                    "j) consumatore: l'utente finale, la persona fisica che utilizza o che chiede di utilizzare un servizio di comunicazione elettronica accessibile al pubblico per scopi non riferibili all'attività lavorativa, commerciale o professionale svolta;" & vbCr & vbCr &
                    "l) fornitura di una rete di comunicazione elettronica: la realizzazione, la gestione, il controllo o la messa a disposizione di una siffatta rete;" & vbCr & vbCr &
                    "m) interconnessione: il collegamento fisico e logico delle reti pubbliche di comunicazione utilizzate dal medesimo operatore o da un altro per consentire agli utenti di un operatore di comunicare con gli utenti del medesimo o di un altro operatore, o di accedere ai servizi offerti da un altro operatore. I servizi possono essere forniti dalle parti interessate o da altre parti che hanno accesso alla rete. L'interconnessione è una particolare modalità di accesso tra operatori della rete pubblica di comunicazione;" & vbCr & vbCr &
                    "n) interferenza dannosa: interferenza che pregiudica il funzionamento di un servizio di radionavigazione o di altri servizi di sicurezza o che deteriora gravemente, ostacola o interrompe ripetutamente un servizio di radiocomunicazione che opera conformemente alle normative internazionali, dell'Unione europea o nazionali applicabili;" & vbCr & vbCr &
                    "o) larga banda: l'ambiente tecnologico costituito da applicazioni, contenuti, servizi ed infrastrutture, che consente l'utilizzo delle tecnologie digitali ad elevati livelli di interattività;" & vbCr & vbCr &
                    "p) libero uso: la facoltà di utilizzo di dispositivi o di apparecchiature terminali di comunicazione elettronica senza necessità di autorizzazione generale;" & vbCr & vbCr &
                    "q) mercati transnazionali: mercati situati in più di uno Stato membro, individuati conformemente all'articolo 18, che comprendono l'Unione europea o una parte considerevole dei suoi Stati membri;" & vbCr & vbCr &
                    "r) Ministero: il Ministero dello sviluppo economico;" & vbCr & vbCr &
                    "s) numero geografico: qualsiasi numero del piano nazionale di numerazione dei servizi di comunicazione elettronica nel quale alcune delle cifre fungono da indicativo geografico e sono utilizzate per instradare le chiamate verso l'ubicazione fisica del punto terminale di rete;" & vbCr & vbCr &
                    "t) numero non geografico: qualsiasi numero del piano nazionale di numerazione dei servizi di comunicazione elettronica e che non sia un numero geografico; include tra l'altro i numeri di telefonia mobile, i numeri di chiamata gratuita e i numeri relativi ai servizi a sovrapprezzo;" & vbCr & vbCr &
                    "u) operatore: un'impresa che è autorizzata a fornire una rete pubblica di comunicazioni, o una risorsa correlata;" & vbCr & vbCr &
                    "v) punto terminale di rete: il punto fisico a partire dal quale il contraente ha accesso ad una rete pubblica di comunicazione; in caso di reti in cui abbiano luogo la commutazione o l'instradamento, il punto terminale di rete è definito mediante un indirizzo di rete specifico che può essere correlato ad un numero di contraente o ad un nome di contraente; per il servizio di comunicazioni mobili e personali il punto terminale di rete è costituito dall'antenna fissa cui possono collegarsi via radio le apparecchiature terminali utilizzate dagli utenti del servizio;" & vbCr & vbCr &
                    "z) rete locale: il circuito fisico che collega il punto terminale della rete a un permutatore o a un impianto equivalente nella rete pubblica fissa di comunicazione elettronica;" & vbCr & vbCr &
                    "aa) rete pubblica di comunicazioni: una rete di comunicazione elettronica utilizzata interamente o prevalentemente per fornire servizi di comunicazione elettronica accessibili al pubblico, che supporta il trasferimento di informazioni tra i punti terminali di reti;" & vbCr & vbCr &
                    "[bb) rete telefonica pubblica: una rete di comunicazione elettronica utilizzata per fornire servizi telefonici accessibili al pubblico;]" & vbCr & vbCr &
                    "cc) rete televisiva via cavo: ogni infrastruttura prevalentemente cablata installata principalmente per la diffusione o la distribuzione di segnali radiofonici o televisivi al pubblico;" & vbCr & vbCr &
                    "dd) reti di comunicazione elettronica: i sistemi di trasmissione e, se del caso, le apparecchiature di commutazione o di instradamento e altre risorse, inclusi gli elementi di rete non attivi, che consentono di trasmettere segnali via cavo, via radio, a mezzo di fibre ottiche o con altri mezzi elettromagnetici, comprese le reti satellitari, le reti terrestri mobili e fisse (a commutazione di circuito e a commutazione di pacchetto, compresa Internet), le reti utilizzate per la diffusione circolare dei programmi sonori e televisivi, i sistemi per il trasporto della corrente elettrica, nella misura in cui siano utilizzati per trasmettere i segnali, le reti televisive via cavo, indipendentemente dal tipo di informazione trasportato;" & vbCr & vbCr &
                    "ee) risorse correlate: i servizi correlati, le infrastrutture fisiche e le altre risorse o elementi correlati ad una rete di comunicazione elettronica o ad un servizio di comunicazione elettronica che permettono o supportano la fornitura di servizi attraverso tale rete o servizio, ovvero sono potenzialmente in grado di farlo, ivi compresi tra l'altro gli edifici o gli accessi agli edifici, il cablaggio degli edifici, le antenne, le torri e le altre strutture di supporto, le guaine, i piloni, i pozzetti e gli armadi di distribuzione;" & vbCr & vbCr &
                    "ee-bis) Sistema di allarme pubblico: sistema di diffusione di allarmi pubblici agli utenti finali interessati da gravi emergenze e catastrofi imminenti o in corso, che può utilizzare servizi mobili di comunicazione interpersonale basati sul numero, servizi di diffusione radiotelevisiva, applicazioni mobili basate su un servizio di accesso a internet. Qualora gli allarmi pubblici siano trasmessi tramite servizi di comunicazione elettronica accessibili al pubblico diversi da quelli di cui al primo periodo, la loro efficacia deve essere equivalente in termini di copertura e capacità di raggiungere gli utenti finali, compresi quelli presenti solo temporaneamente nella zona interessata. Gli allarmi pubblici devono essere facili da ricevere per gli utenti finali; (1)" & vbCr & vbCr &
                    "ee-ter) servizio di Cell Broadcast Service: Servizio che consente la diffusione di messaggi a tutti i terminali presenti all'interno di una determinata area geografica individuata dalla copertura radiomobile di una o più celle; (1)" & vbCr & vbCr &
                    "ee-quater) messaggio IT-alert: Messaggio inviato, attraverso un Servizio di Cell Broadcast Service, dalle componenti del Servizio nazionale della protezione civile, nell'imminenza o nel caso degli eventi previsti all'articolo 7 del decreto legislativo 2 gennaio 2018, n. 1, e dagli ulteriori soggetti a tal fine abilitati; (1)" & vbCr & vbCr &
                    "ee-quinquies) servizio IT-alert: sistema di allarme pubblico che trasmette, ai terminali presenti in una determinata area geografica, dei Messaggi IT-alert riguardanti gli scenari di rischio, l'organizzazione dei servizi di protezione civile del proprio territorio e le misure di autoprotezione; (1)" & vbCr & vbCr &
                    "ee-sexies) misure di autoprotezione: azioni raccomandate, utili a ridurre i rischi e ad attenuare le conseguenze derivanti dagli eventi di cui all'articolo 7 del decreto legislativo 2 gennaio 2018, n. 1; (1)" & vbCr & vbCr &
                    "ff) servizio di comunicazione elettronica ad uso privato: un servizio di comunicazione elettronica svolto esclusivamente nell'interesse proprio dal titolare della relativa autorizzazione generale;" & vbCr & vbCr &
                    "gg) servizio di comunicazione elettronica: i servizi, forniti di norma a pagamento, consistenti esclusivamente o prevalentemente nella trasmissione di segnali su reti di comunicazione elettronica, compresi i servizi di telecomunicazioni e i servizi di trasmissione nelle reti utilizzate per la diffusione circolare radiotelevisiva, ad esclusione dei servizi che forniscono contenuti trasmessi utilizzando reti e servizi di comunicazione elettronica o che esercitano un controllo editoriale su tali contenuti; sono inoltre esclusi i servizi della società dell'informazione di cui all'articolo 2, comma 1, lettera a), del decreto legislativo 9 aprile 2003, n. 70, non consistenti interamente o prevalentemente nella trasmissione di segnali su reti di comunicazione elettronica;" & vbCr & vbCr &
                    "hh) servizio telefonico accessibile al pubblico: un servizio reso accessibile al pubblico che consente di effettuare e ricevere direttamente o indirettamente, chiamate nazionali o nazionali e internazionali tramite uno o più numeri che figurano in un piano di numerazione dei servizi di comunicazione elettronica nazionale o internazionale;" & vbCr & vbCr &
                    "ii) servizio televisivo in formato panoramico: un servizio televisivo che si compone esclusivamente o parzialmente di programmi prodotti ed editati per essere visualizzati su uno schermo a formato panoramico. Il rapporto d'immagine 16:9 è il formato di riferimento per i servizi televisivi in formato panoramico;" & vbCr & vbCr &
                    "ll) servizio universale: un insieme minimo di servizi di una qualità determinata, accessibili a tutti gli utenti a prescindere dalla loro ubicazione geografica e, tenuto conto delle condizioni nazionali specifiche, offerti ad un prezzo accessibile;" & vbCr & vbCr &
                    "mm) sistema di accesso condizionato: qualsiasi misura o intesa tecnica secondo la quale l'accesso in forma intelligibile ad un servizio protetto di diffusione radiotelevisiva è subordinato ad un abbonamento o ad un'altra forma di autorizzazione preliminare individuale;" & vbCr & vbCr &
                    "nn) stazione radioelettrica, uno o più trasmettitori o ricevitori o un insieme di trasmettitori e ricevitori, ivi comprese le apparecchiature accessorie, necessari in una data postazione, anche mobile o portatile, per assicurare un servizio di radiocomunicazione o per il servizio di radioastronomia. Ogni stazione viene classificata sulla base del servizio al quale partecipa in materia permanente o temporanea;" & vbCr & vbCr &
                    "oo) telefono pubblico a pagamento: qualsiasi apparecchio telefonico accessibile al pubblico, utilizzabile con mezzi di pagamento che possono includere monete o carte di credito o di addebito o schede prepagate, comprese le schede con codice di accesso;" & vbCr & vbCr &
                    "pp) utente: la persona fisica o giuridica che utilizza o chiede di utilizzare un servizio di comunicazione elettronica accessibile al pubblico;" & vbCr & vbCr &
                    "qq) utente finale: un utente che non fornisce reti pubbliche di comunicazione o servizi di comunicazione elettronica accessibili al pubblico" & vbCr & vbCr &
                    "qq-bis) BEREC: Organismo dei regolatori europei delle comunicazioni elettroniche;" & vbCr & vbCr &
                    "qq-ter) attribuzione di spettro radio: la designazione di una determinata banda di frequenze destinata ad essere utilizzata da parte di uno o più tipi di servizi di radiocomunicazione, se del caso, alle condizioni specificate;" & vbCr & vbCr &
                    "qq-quater) servizi correlati: i servizi correlati ad una rete di comunicazione elettronica o ad un servizio di comunicazione elettronica che permettono o supportano la fornitura di servizi attraverso tale rete o servizio, o sono potenzialmente in grado di farlo, compresi tra l'altro i servizi di traduzione del numero o i sistemi che svolgono funzioni analoghe, i sistemi di accesso condizionato e le guide elettroniche ai programmi, nonché altri servizi quali quelli relativi all'identità, alla posizione e alla presenza." & vbCr & vbCr & vbCr &
                    "(1) Lettera inserita dall’ art. 28, comma 1, lett. a), D.L. 18 aprile 2019, n. 32, convertito, con modificazioni, dalla L. 14 giugno 2019, n. 55."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 2 - Campo di applicazione" Then
                ' Within each numbered paragraph the lettered items are joined by a single vbCr.
                ' The numbered paragraphs are separated by vbCr & vbCr, so an empty line appears
                ' only before paragraphs 2 and 3.
                RichTextBox1.Text = "1. Formano oggetto del Codice le disposizioni in materia di:" & vbCr &
                    "a) reti e servizi di comunicazione elettronica ad uso pubblico, ivi comprese le reti utilizzate per la diffusione circolare di programmi sonori e televisivi e le reti della televisione via cavo;" & vbCr &
                    "b) attività di comunicazione elettronica ad uso privato;" & vbCr &
                    "c) tutela degli impianti sottomarini di comunicazione elettronica;" & vbCr &
                    "d) servizi radioelettrici." & vbCr & vbCr &
                    "2. Non formano oggetto del Codice le disposizioni in materia di:" & vbCr &
                    "a) servizi che forniscono contenuti trasmessi utilizzando reti e servizi di comunicazione elettronica o che comportano un controllo editoriale su tali contenuti;" & vbCr &
                    "b) apparecchiature contemplate dal decreto legislativo 9 maggio 2001, n. 269, che attua la direttiva 1999/5/CE del Parlamento europeo e del Consiglio, del 9 marzo 1999, fatte salve le apparecchiature utilizzate dagli utenti della televisione digitale;" & vbCr &
                    "c) disciplina dei servizi della società dell’informazione, definiti dalla legge 21 giugno 1986, n. 317, come modificata dal decreto legislativo 23 novembre 2000, n. 427, e disciplinati dal decreto legislativo 9 aprile 2003, n. 70." & vbCr & vbCr &
                    "3. Rimangono ferme e prevalgono sulle disposizioni del Codice le norme speciali in materia di reti utilizzate per la diffusione circolare di programmi sonori e televisivi."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 3 - Principi generali" Then
                ' Three numbered paragraphs, the first of them very long, separated by empty
                ' lines. It is one literal chain with no notes after it.
                RichTextBox1.Text = "1. Il Codice garantisce i diritti inderogabili di libertà delle persone nell'uso dei mezzi di comunicazione elettronica, nonché il diritto di iniziativa economica ed il suo esercizio in regime di concorrenza, nel settore delle comunicazioni elettroniche. I provvedimenti riguardanti l'accesso o l'uso di servizi e applicazioni attraverso reti di comunicazione elettronica, da parte degli utenti finali, rispettano i diritti e le libertà fondamentali delle persone fisiche, garantiti dalla convenzione europea per la salvaguardia dei diritti dell'uomo e delle libertà fondamentali e dai principi generali del diritto dell'Unione europea. Qualunque provvedimento di questo tipo riguardante l'accesso o l'uso di servizi e applicazioni attraverso reti di comunicazione elettronica, da parte degli utenti finali, che ostacolasse tali diritti o libertà fondamentali può essere imposto soltanto se appropriato, proporzionato e necessario nel contesto di una società democratica e la sua attuazione deve essere oggetto di adeguate garanzie procedurali conformemente alla convenzione europea per la salvaguardia dei diritti dell'uomo e delle libertà fondamentali e ai principi generali del diritto dell'Unione europea, inclusi un'efficace tutela giurisdizionale e un giusto processo. Tali provvedimenti sono adottati soltanto nel rispetto del principio della presunzione d'innocenza e del diritto alla protezione dei dati personali. Deve essere garantita una procedura preliminare equa ed imparziale, che fra l'altro assicuri il diritto della persona o delle persone interessate di essere ascoltate, fatta salva la necessità di presupposti e regimi procedurali appropriati in casi di urgenza debitamente accertata conformemente alla convenzione europea per la salvaguardia dei diritti dell'uomo e delle libertà fondamentali. Deve essere garantito il diritto ad un controllo giurisdizionale efficace e tempestivo." & vbCr & vbCr &
                    "2. La fornitura di reti e servizi di comunicazione elettronica, che è di preminente interesse generale, è libera e ad essa si applicano le disposizioni del Codice." & vbCr & vbCr &
                    "3. Sono fatte salve le limitazioni derivanti da esigenze della difesa e della sicurezza dello Stato, della protezione civile, della salute pubblica e della tutela dell'ambiente e della riservatezza e protezione dei dati personali, poste da specifiche disposizioni di legge o da disposizioni regolamentari di attuazione."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica" Then
                ' The numbered paragraphs are split by empty lines, and their lettered items by
                ' single vbCr. One note, numbered (1), follows after three vbCr and matches the
                ' marker at the end of item h-bis.
                RichTextBox1.Text = "1. La disciplina delle reti e servizi di comunicazione elettronica è volta a salvaguardare, nel rispetto del principio della libera circolazione delle persone e delle cose, i diritti costituzionalmente garantiti di:" & vbCr &
                    "a) libertà di comunicazione;" & vbCr &
                    "b) segretezza delle comunicazioni, anche attraverso il mantenimento dell’integrità e della sicurezza delle reti di comunicazione elettronica;" & vbCr &
                    "c) libertà di iniziativa economica e suo esercizio in regime di concorrenza, garantendo un accesso al mercato delle reti e servizi di comunicazione elettronica secondo criteri di obiettività, trasparenza, non discriminazione e proporzionalità." & vbCr & vbCr &
                    "2. A garanzia dei diritti di cui al comma 1, gli obblighi per le imprese che forniscono reti e servizi di comunicazione elettronica, disposti dal Codice, sono imposti secondo principi di trasparenza, non distorsione della concorrenza, non discriminazione e proporzionalità." & vbCr & vbCr &
                    "3. La disciplina delle reti e servizi di comunicazione elettronica è volta altresì a:" & vbCr &
                    "a) promuovere la semplificazione dei procedimenti amministrativi e la partecipazione ad essi dei soggetti interessati, attraverso l’adozione di procedure tempestive, non discriminatorie e trasparenti nei confronti delle imprese che forniscono reti e servizi di comunicazione elettronica;" & vbCr &
                    "b) garantire la trasparenza, pubblicità e tempestività delle procedure per la concessione dei diritti di passaggio e di installazione delle reti di comunicazione elettronica sulle proprietà pubbliche e private;" & vbCr &
                    "c) garantire l’osservanza degli obblighi derivanti dal regime di autorizzazione generale per l’offerta al pubblico di reti e servizi di comunicazione elettronica;" & vbCr &
                    "d) garantire la fornitura del servizio universale, limitando gli effetti distorsivi della concorrenza;" & vbCr &
                    "e) promuovere lo sviluppo in regime di concorrenza delle reti e servizi di comunicazione elettronica, ivi compresi quelli a larga banda e la loro diffusione sul territorio nazionale, dando impulso alla coesione sociale ed economica anche a livello locale;" & vbCr &
                    "f) garantire in modo flessibile l’accesso e l’interconnessione per le reti di comunicazione elettronica a larga banda, avendo riguardo alle singole tipologie di servizio, in modo da assicurare concorrenza sostenibile, innovazione e vantaggi per i consumatori;" & vbCr &
                    "g) garantire la convergenza, la interoperabilità tra reti e servizi di comunicazione elettronica e l’utilizzo di standard aperti;" & vbCr &
                    "h) garantire il rispetto del principio di neutralità tecnologica, inteso come non discriminazione tra particolari tecnologie, non imposizione dell’uso di una particolare tecnologia rispetto alle altre e possibilità di adottare provvedimenti ragionevoli al fine di promuovere taluni servizi indipendentemente dalla tecnologia utilizzata;" & vbCr &
                    "h-bis) promuovere e favorire, nell'imminenza o in caso di eventi di cui all'articolo 7 del decreto legislativo 2 gennaio 2018, n. 1, attraverso le tecnologie dell'informazione e della comunicazione, l'adozione di misure di autoprotezione da parte dei cittadini (1)." & vbCr & vbCr &
                    "4. La disciplina della fornitura di reti e servizi di comunicazione elettronica tiene conto delle norme e misure tecniche approvate in sede comunitaria, nonché dei piani e raccomandazioni approvati da organismi internazionali cui l’Italia aderisce in virtù di convenzioni e trattati." & vbCr & vbCr & vbCr &
                    "(1) Lettera aggiunta dall’ art. 28, comma 1, lett. b), D.L. 18 aprile 2019, n. 32, convertito, con modificazioni, dalla L. 14 giugno 2019, n. 55."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 5 - Regioni ed Enti locali" Then
                ' Paragraph 2 introduces lettered items a to d, each on its own line. Paragraphs 3
                ' and 4 come after empty lines, and no note section follows.
                RichTextBox1.Text = "1. Lo Stato, le Regioni e gli Enti locali, ferme restando le competenze legislative e regolamentari delle Regioni e delle Province autonome, operano in base al principio di leale collaborazione, anche mediante intese ed accordi. Lo Stato, le Regioni e gli Enti locali concordano, in sede di Conferenza Unificata, di cui all’articolo 8 del decreto legislativo 28 agosto 1997, n. 281 (in seguito denominata 'Conferenza Unificata'), le linee generali dello sviluppo del settore, anche per l’individuazione delle necessarie risorse finanziarie. A tal fine è istituito, nell’ambito della Conferenza Unificata, avvalendosi della propria organizzazione e senza oneri aggiuntivi per la finanza pubblica, un Comitato paritetico, con il compito di verificare il grado di attuazione delle iniziative intraprese, di acquisire e scambiare dati ed informazioni dettagliate sulla dinamica del settore e di elaborare le proposte da sottoporre alla Conferenza." & vbCr & vbCr &
                    "2. In coerenza con i principi di tutela dell’unità economica, di tutela della concorrenza e di sussidiarietà, nell’ambito dei principi fondamentali di cui al Codice e comunque desumibili dall’ordinamento della comunicazione stabiliti dallo Stato, e in conformità con quanto previsto dall’ordinamento comunitario ed al fine di rendere più efficace ed efficiente l’azione dei soggetti pubblici locali e di soddisfare le esigenze dei cittadini e degli operatori economici, le Regioni e gli Enti locali, nell’ambito delle rispettive competenze e nel rispetto dei principi di cui al primo comma dell’articolo 117 della Costituzione, dettano disposizioni in materia di:" & vbCr &
                    "a) individuazione di livelli avanzati di reti e servizi di comunicazione elettronica a larga banda, da offrire in aree locali predeterminate nell’ambito degli strumenti di pianificazione e di sviluppo, anche al fine di evitare fenomeni di urbanizzazione forzata ovvero di delocalizzazione di imprese;" & vbCr &
                    "b) agevolazioni per l’acquisto di apparecchiature terminali d’utente e per la fruizione di reti e servizi di comunicazione elettronica a larga banda;" & vbCr &
                    "c) promozione di livelli minimi di disponibilità di reti e servizi di comunicazione elettronica a larga banda, nelle strutture pubbliche localizzate sul territorio, ivi comprese quelle sanitarie e di formazione, negli insediamenti produttivi, nelle strutture commerciali ed in quelle ricettive, turistiche ed alberghiere;" & vbCr &
                    "d) definizione di iniziative volte a fornire un sostegno alle persone anziane, ai disabili, ai consumatori di cui siano accertati un reddito modesto o particolari esigenze sociali ed a quelli che vivono in zone rurali o geograficamente isolate." & vbCr & vbCr &
                    "3. L’utilizzo di fondi pubblici, ivi compresi quelli previsti dalla normativa comunitaria, necessari per il conseguimento degli obiettivi indicati al comma 2, lettere a) e b), deve avvenire nel rispetto dei principi di trasparenza, non distorsione della concorrenza, non discriminazione e proporzionalità." & vbCr & vbCr &
                    "4. Le disposizioni del Codice sono applicabili nelle Regioni a statuto speciale e nelle Province autonome di Trento e di Bolzano compatibilmente con i rispettivi statuti e norme di attuazione, anche con riferimento alle disposizioni del Titolo V, parte II, della Costituzione, per le parti in cui prevedono forme di autonomia più ampia rispetto a quelle già attribuite."
            End If

            '************************************
            ' Codice dell'amministrazione digitale
            '************************************
        ElseIf Label1.Text = "Codice dell'amministrazione digitale" Then
            ' Second use of the "Art. 1 - Definizioni" caption; the heading test on Label1 selects
            ' this branch.
            If CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 1 - Definizioni" Then
                ' Every definition, kept or in square brackets, is joined by a single vbCr, so the
                ' list has no empty lines. The notes numbered from (3) upward come after three
                ' vbCr. They match the markers printed at the end of the definitions only as text.
                RichTextBox1.Text = "1. Ai fini del presente codice si intende per:" & vbCr &
                    "0a) AgID: l'Agenzia per l'Italia digitale di cui all'articolo 19 del decreto-legge 22 giugno 2012, n. 83, convertito, con modificazioni, dalla legge 7 agosto 2012, n. 134; (17)" & vbCr &
                    "[a) allineamento dei dati: il processo di coordinamento dei dati presenti in più archivi finalizzato alla verifica della corrispondenza delle informazioni in essi contenute; (18)]" & vbCr &
                    "[b) autenticazione del documento informatico: la validazione del documento informatico attraverso l'associazione di dati informatici relativi all'autore o alle circostanze, anche temporali, della redazione; (4) (18)]" & vbCr &
                    "c) carta d'identità elettronica: il documento d'identità munito di elementi per l'identificazione fisica del titolare rilasciato su supporto informatico dalle amministrazioni comunali con la prevalente finalità di dimostrare l'identità anagrafica del suo titolare; (5)" & vbCr &
                    "d) carta nazionale dei servizi: il documento rilasciato su supporto informatico per consentire l'accesso per via telematica ai servizi erogati dalle pubbliche amministrazioni;" & vbCr &
                    "[e) certificati elettronici: gli attestati elettronici che collegano all'identità del titolare i dati utilizzati per verificare le firme elettroniche; (3) (18)]" & vbCr &
                    "[f) certificato qualificato: il certificato elettronico conforme ai requisiti di cui all'allegato I della direttiva 1999/93/CE, rilasciati da certificatori che rispondono ai requisiti di cui all'allegato II della medesima direttiva; (18)]" & vbCr &
                    "[g) certificatore: il soggetto che presta servizi di certificazione delle firme elettroniche o che fornisce altri servizi connessi con queste ultime; (18)]" & vbCr &
                    "[h) chiave privata: l'elemento della coppia di chiavi asimmetriche, utilizzato dal soggetto titolare, mediante il quale si appone la firma digitale sul documento informatico; (18)]" & vbCr &
                    "[i) chiave pubblica: l'elemento della coppia di chiavi asimmetriche destinato ad essere reso pubblico, con il quale si verifica la firma digitale apposta sul documento informatico dal titolare delle chiavi asimmetriche; (18)]" & vbCr &
                    "i-bis) copia informatica di documento analogico: il documento informatico avente contenuto identico a quello del documento analogico da cui è tratto; (6)" & vbCr &
                    "i-ter) copia per immagine su supporto informatico di documento analogico: il documento informatico avente contenuto e forma identici a quelli del documento analogico da cui è tratto; (7)" & vbCr &
                    "i-quater) copia informatica di documento informatico: il documento informatico avente contenuto identico a quello del documento da cui è tratto su supporto informatico con diversa sequenza di valori binari; (8)" & vbCr &
                    "i-quinquies) duplicato informatico: il documento informatico ottenuto mediante la memorizzazione, sullo stesso dispositivo o su dispositivi diversi, della medesima sequenza di valori binari del documento originario; (9)" & vbCr &
                    "i-sexies) dati territoriali: i dati che attengono, direttamente o indirettamente, a una località o a un'area geografica specifica; (19)" & vbCr &
                    "[l) dato a conoscibilità limitata: il dato la cui conoscibilità è riservata per legge o regolamento a specifici soggetti o categorie di soggetti; (18)]" & vbCr &
                    "l-bis) formato aperto: un formato di dati reso pubblico, documentato esaustivamente e neutro rispetto agli strumenti tecnologici necessari per la fruizione dei dati stessi; (24)" & vbCr &
                    "l-ter) dati di tipo aperto: i dati che presentano le seguenti caratteristiche: 1) sono disponibili secondo i termini di una licenza o di una previsione normativa che ne permetta l'utilizzo da parte di chiunque, anche per finalità commerciali, in formato disaggregato; 2) sono accessibili attraverso le tecnologie dell'informazione e della comunicazione, ivi comprese le reti telematiche pubbliche e private, in formati aperti ai sensi della lettera l-bis), sono adatti all'utilizzo automatico da parte di programmi per elaboratori e sono provvisti dei relativi metadati; 3) sono resi disponibili gratuitamente attraverso le tecnologie dell'informazione e della comunicazione, ivi comprese le reti telematiche pubbliche e private, oppure sono resi disponibili ai costi marginali sostenuti per la loro riproduzione e divulgazione salvo quanto previsto dall'articolo 7 del decreto legislativo 24 gennaio 2006, n. 36; (24)" & vbCr &
                    "[m) dato delle pubbliche amministrazioni: il dato formato, o comunque trattato da una pubblica amministrazione; (18)]" & vbCr &
                    "[n) dato pubblico: il dato conoscibile da chiunque; (18)]" & vbCr &
                    "n-bis) riutilizzo: uso del dato di cui all'articolo 2, comma 1, lettera e), del decreto legislativo 24 gennaio 2006, n. 36; (16)" & vbCr &
                    "n-ter) domicilio digitale: un indirizzo elettronico eletto presso un servizio di posta elettronica certificata o un servizio elettronico di recapito certificato qualificato, come definito dal regolamento (UE) 23 luglio 2014 n. 910 del Parlamento europeo e del Consiglio in materia di identificazione elettronica e servizi fiduciari per le transazioni elettroniche nel mercato interno e che abroga la direttiva 1999/93/CE, di seguito 'Regolamento eIDAS',valido ai fini delle comunicazioni elettroniche aventi valore legale; (25)" & vbCr &
                    "n-quater) servizio in rete o on-line: qualsiasi servizio di una amministrazione pubblica fruibile a distanza per via elettronica; (26)" & vbCr &
                    "[o) disponibilità: la possibilità di accedere ai dati senza restrizioni non riconducibili a esplicite norme di legge; (18)]" & vbCr &
                    "p) documento informatico: il documento elettronico che contiene la rappresentazione informatica di atti, fatti o dati giuridicamente rilevanti; (23)" & vbCr &
                    "p-bis) documento analogico: la rappresentazione non informatica di atti, fatti o dati giuridicamente rilevanti; (10)" & vbCr &
                    "[q) firma elettronica: l'insieme dei dati in forma elettronica, allegati oppure connessi tramite associazione logica ad altri dati elettronici, utilizzati come metodo di identificazione informatica; (3) (18)]" & vbCr &
                    "[q-bis) firma elettronica avanzata: insieme di dati in forma elettronica allegati oppure connessi a un documento informatico che consentono l'identificazione del firmatario del documento e garantiscono la connessione univoca al firmatario, creati con mezzi sui quali il firmatario può conservare un controllo esclusivo, collegati ai dati ai quali detta firma si riferisce in modo da consentire di rilevare se i dati stessi siano stati successivamente modificati; (11) (18)]" & vbCr &
                    "[r) firma elettronica qualificata: un particolare tipo di firma elettronica avanzata che sia basata su un certificato qualificato e realizzata mediante un dispositivo sicuro per la creazione della firma; (12) (18)]" & vbCr &
                    "s) firma digitale: un particolare tipo di firma qualificata basata su un sistema di chiavi crittografiche, una pubblica e una privata, correlate tra loro, che consente al titolare di firma elettronica tramite la chiave privata e a un soggetto terzo tramite la chiave pubblica, rispettivamente, di rendere manifesta e di verificare la provenienza e l'integrità di un documento informatico o di un insieme di documenti informatici; (27)" & vbCr &
                    "[t) fruibilità di un dato: la possibilità di utilizzare il dato anche trasferendolo nei sistemi informativi automatizzati di un'altra amministrazione; (18)]" & vbCr &
                    "[u) gestione informatica dei documenti: l'insieme delle attività finalizzate alla registrazione e segnatura di protocollo, nonché alla classificazione, organizzazione, assegnazione, reperimento e conservazione dei documenti amministrativi formati o acquisiti dalle amministrazioni, nell'ambito del sistema di classificazione d'archivio adottato, effettuate mediante sistemi informatici; (18)]" & vbCr &
                    "u-bis) gestore di posta elettronica certificata: il soggetto che presta servizi di trasmissione dei documenti informatici mediante la posta elettronica certificata; (13)" & vbCr &
                    "[u-ter) identificazione informatica: la validazione dell'insieme di dati attribuiti in modo esclusivo ed univoco ad un soggetto, che ne consentono l'individuazione nei sistemi informativi, effettuata attraverso opportune tecnologie anche al fine di garantire la sicurezza dell'accesso; (14) (18)]" & vbCr &
                    "u-quater) identità digitale: la rappresentazione informatica della corrispondenza tra un utente e i suoi attributi identificativi, verificata attraverso l'insieme dei dati raccolti e registrati in forma digitale secondo le modalità fissate nel decreto attuativo dell'articolo 64; (20)" & vbCr &
                    "v) originali non unici: i documenti per i quali sia possibile risalire al loro contenuto attraverso altre scritture o documenti di cui sia obbligatoria la conservazione, anche se in possesso di terzi;" & vbCr &
                    "v-bis) posta elettronica certificata: sistema di comunicazione in grado di attestare l'invio e l'avvenuta consegna di un messaggio di posta elettronica e di fornire ricevute opponibili ai terzi; (15)" & vbCr &
                    "[z) pubbliche amministrazioni centrali: le amministrazioni dello Stato, ivi compresi gli istituti e scuole di ogni ordine e grado e le istituzioni educative, le aziende ed amministrazioni dello Stato ad ordinamento autonomo, le istituzioni universitarie, gli enti pubblici non economici nazionali, l'Agenzia per la rappresentanza negoziale delle pubbliche amministrazioni (ARAN), le agenzie di cui al decreto legislativo 30 luglio 1999, n. 300; (18) (31)]" & vbCr &
                    "aa) titolare di firma elettronica: la persona fisica cui è attribuita la firma elettronica e che ha accesso ai dispositivi per la sua creazione nonché alle applicazioni per la sua apposizione della firma elettronica; (28)" & vbCr &
                    "[bb) validazione temporale: il risultato della procedura informatica con cui si attribuiscono, ad uno o più documenti informatici, una data ed un orario opponibili ai terzi; (18)]" & vbCr &
                    "cc) titolare del dato: uno dei soggetti di cui all'articolo 2, comma 2, che ha originariamente formato per uso proprio o commissionato ad altro soggetto il documento che rappresenta il dato, o che ne ha la disponibilità; (21)" & vbCr &
                    "dd) interoperabilità: caratteristica di un sistema informativo, le cui interfacce sono pubbliche e aperte, di interagire in maniera automatica con altri sistemi informativi per lo scambio di informazioni e l'erogazione di servizi; (21)" & vbCr &
                    "ee) cooperazione applicativa: la parte del Sistema Pubblico di Connettività finalizzata all'interazione tra i sistemi informatici dei soggetti partecipanti, per garantire l'integrazione dei metadati, delle informazioni, dei processi e procedimenti amministrativi; (21)" & vbCr &
                    "ff) Linee guida: le regole tecniche e di indirizzo adottate secondo il procedimento di cui all'articolo 71 (29)." & vbCr &
                    "1-bis. Ai fini del presente Codice, valgono le definizioni di cui all'articolo 3 del Regolamento eIDAS. (22)" & vbCr &
                    "1-ter. Ove la legge consente l'utilizzo della posta elettronica certificata è ammesso anche l'utilizzo di altro servizio elettronico di recapito certificato qualificato ai sensi degli articoli 3, numero 37), e 44 del Regolamento eIDAS. (30)" & vbCr & vbCr & vbCr &
                    "(3) Lettera così modificata dall'art. 1, comma 1, D.Lgs. 4 aprile 2006, n. 159." & vbCr &
                    "(4) Lettera modificata dall'art. 1, comma 1, D.Lgs. 4 aprile 2006, n. 159 e, successivamente, così sostituita dall'art. 1, comma 1, lett. a), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(5) Lettera così modificata dall'art. 1, comma 1, lett. b), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(6) Lettera inserita dall'art. 1, comma 1, lett. c), n. 1), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(7) Lettera inserita dall'art. 1, comma 1, lett. c), n. 2), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(8) Lettera inserita dall'art. 1, comma 1, lett. c), n. 3), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(9) Lettera inserita dall'art. 1, comma 1, lett. c), n. 4), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(10) Lettera inserita dall'art. 1, comma 1, lett. d), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(11) Lettera inserita dall'art. 1, comma 1, lett. e), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(12) Lettera modificata dall'art. 1, comma 1, D.Lgs. 4 aprile 2006, n. 159 e, successivamente, così sostituita dall'art. 1, comma 1, lett. f), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(13) Lettera inserita dall'art. 1, comma 1, lett. h), n. 1), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(14) Lettera inserita dall'art. 1, comma 1, lett. h), n. 2), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(15) Lettera inserita dall'art. 1, comma 1, lett. i), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(16) Lettera inserita dall'art. 9, comma 2, D.L. 18 ottobre 2012, n. 179, convertito, con modificazioni, dalla L. 17 dicembre 2012, n. 221." & vbCr &
                    "(17) Lettera premessa dall'art. 1, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(18) Lettera soppressa dall'art. 1, comma 1, lett. h), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(19) Lettera inserita dall'art. 1, comma 1, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(20) Lettera inserita dall'art. 1, comma 1, lett. f), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(21) Lettera aggiunta dall'art. 1, comma 1, lett. g), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(22) Comma aggiunto dall'art. 1, comma 2, D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(23) Lettera così sostituita dall'art. 1, comma 1, lett. d), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(24) Lettera inserita dall'art. 1, comma 1, lett. a), n. 1), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(25) Lettera inserita dall'art. 1, comma 1, lett. c), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016 e, successivamente, così sostituita dall'art. 1, comma 1, lett. a), n. 2), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(26) Lettera inserita dall'art. 1, comma 1, lett. a), n. 3), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(27) Lettera sostituita dall'art. 1, comma 1, lett. g), D.Lgs. 30 dicembre 2010, n. 235 e modificata dall'art. 1, comma 1, lett. e), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, la presente lettera è stata così modificata dall'art. 1, comma 1, lett. a), n. 4), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(28) Lettera così modificata dall'art. 1, comma 1, lett. a), n. 5), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(29) Lettera aggiunta dall'art. 1, comma 1, lett. a), n. 6), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(30) Comma aggiunto dall'art. 1, comma 2, D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016 e, successivamente, così modificato dall'art. 1, comma 1, lett. b), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(31) Vedi, anche, l'art. 48, D.L. 25 giugno 2008, n. 112, convertito, con modificazioni, dalla L. 6 agosto 2008, n. 133."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 2 - Finalità e ambito di applicazione" Then
                ' This code's notes go on from where Art. 1's stop, here (32) to (42). The numbers
                ' exist only inside this literal, so editing a marker in the body does not change
                ' the note it points to.
                RichTextBox1.Text = "1. Lo Stato, le Regioni e le autonomie locali assicurano la disponibilità, la gestione, l'accesso, la trasmissione, la conservazione e la fruibilità dell'informazione in modalità digitale e si organizzano ed agiscono a tale fine utilizzando con le modalità più appropriate e nel modo più adeguato al soddisfacimento degli interessi degli utenti le tecnologie dell'informazione e della comunicazione. (35)" & vbCr & vbCr &
                    "2. Le disposizioni del presente Codice si applicano:" & vbCr &
                    "a) alle pubbliche amministrazioni di cui all'articolo 1, comma 2, del decreto legislativo 30 marzo 2001, n. 165, nel rispetto del riparto di competenza di cui all'articolo 117 della Costituzione, ivi comprese le autorità di sistema portuale, nonché alle autorità amministrative indipendenti di garanzia, vigilanza e regolazione; (41)" & vbCr &
                    "b) ai gestori di servizi pubblici, ivi comprese le società quotate, in relazione ai servizi di pubblico interesse;" & vbCr &
                    "c) alle società a controllo pubblico, come definite nel decreto legislativo 19 agosto 2016, n. 175, escluse le società quotate di cui all'articolo 2, comma 1, lettera p), del medesimo decreto che non rientrino nella categoria di cui alla lettera b). (36) (42)" & vbCr &
                    "[2-bis. Tutte le disposizioni previste dal presente codice per le pubbliche amministrazioni si applicano, ove possibile tecnicamente e a condizione che non si producano nuovi o maggiori oneri per la finanza pubblica ovvero, direttamente o indirettamente, aumenti di costi a carico degli utenti, anche ai soggetti privati preposti all'esercizio di attività amministrative. (34) (33) ]" & vbCr & vbCr &
                    "3. Le disposizioni del presente Codice e le relative Linee guida concernenti il documento informatico, le firme elettroniche e i servizi fiduciari di cui al Capo II, la riproduzione e conservazione dei documenti di cui agli articoli 43 e 44, il domicilio digitale e le comunicazioni elettroniche di cui all'articolo 3-bis e al Capo IV, l'identità digitale di cui agli articoli 3-bis e 64 si applicano anche ai privati, ove non diversamente previsto. (37)" & vbCr & vbCr &
                    "4. Le disposizioni di cui al capo V, concernenti l'accesso ai documenti informatici e la fruibilità delle informazioni digitali, si applicano anche agli organismi di diritto pubblico. (38)" & vbCr & vbCr &
                    "5. Le disposizioni del presente Codice si applicano nel rispetto della disciplina in materia di trattamento dei dati personali e, in particolare, delle disposizioni del Codice in materia di protezione dei dati personali approvato con decreto legislativo 30 giugno 2003, n. 196. (32)" & vbCr & vbCr &
                    "6. Le disposizioni del presente Codice non si applicano limitatamente all'esercizio delle attività e funzioni di ordine e sicurezza pubblica, difesa e sicurezza nazionale, polizia giudiziaria e polizia economico-finanziaria e consultazioni elettorali, nonché alle comunicazioni di emergenza e di allerta in ambito di protezione civile. Le disposizioni del presente Codice si applicano al processo civile, penale, amministrativo, contabile e tributario, in quanto compatibili e salvo che non sia diversamente disposto dalle disposizioni in materia di processo telematico. (39)" & vbCr & vbCr &
                    "6-bis. Ferma restando l'applicabilità delle disposizioni del presente decreto agli atti di liquidazione, rettifica, accertamento e di irrogazione delle sanzioni di natura tributaria, con decreto del Presidente del Consiglio dei ministri o del Ministro delegato, adottato su proposta del Ministro dell'economia e delle finanze, sono stabiliti le modalità e i termini di applicazione delle disposizioni del presente Codice alle attività e funzioni ispettive e di controllo fiscale. (40)" & vbCr & vbCr & vbCr &
                    "(32) Comma modificato dall'art. 2, comma 1, D.Lgs. 4 aprile 2006, n. 159 e, successivamente, così sostituito dall'art. 2, comma 1, lett. c), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(33) Comma abrogato dall'art. 2, comma 1, lett. b), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(34) Comma inserito dall'art. 36, comma 5, L. 18 giugno 2009, n. 69." & vbCr &
                    "(35) Comma così modificato dall'art. 2, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(36) Comma sostituito dall'art. 2, comma 1, lett. a), D.Lgs. 30 dicembre 2010, n. 235; per l'applicazione di tale disposizione, vedi, anche, l'art. 57, comma 20 del medesimo D.Lgs. 235/2010. Successivamente il presente comma è stato sostituito dall'art. 2, comma 1, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Infine, il presente comma è stato così sostituito dall'art. 2, comma 1, lett. a), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(37) Comma sostituito dall'art. 2, comma 1, lett. c), D.Lgs. 30 dicembre 2010, n. 235. Successivamente, il presente comma è stato così sostituito dall'art. 2, comma 1, lett. b), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(38) Comma così modificato dall'art. 2, comma 1, lett. c), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(39) Comma modificato dall'art. 2, comma 1, lett. d), D.Lgs. 30 dicembre 2010, n. 235 e sostituito dall'art. 2, comma 1, lett. c), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così modificato dall'art. 2, comma 1, lett. d), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(40) Comma aggiunto dall'art. 2, comma 1, lett. e), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(41) Vedi, anche, l'art. 24, comma 4, D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120." & vbCr &
                    "(42) Vedi, anche, l'art. 65, comma 2, D.Lgs. 13 dicembre 2017, n. 217, come modificato dall'art. 1, comma 8, D.L. 30 dicembre 2019, n. 162, convertito, con modificazioni, dalla L. 28 febbraio 2020, n. 8."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 3 - Diritto all'uso delle tecnologie" Then
                ' Commas in square brackets are part of the text. Notes (43) to (49) follow after
                ' three vbCr. Note (43) has no marker in the body lines of this literal.
                RichTextBox1.Text = "1. Chiunque ha il diritto di usare, in modo accessibile ed efficace, le soluzioni e gli strumenti di cui al presente Codice nei rapporti con i soggetti di cui all'articolo 2, comma 2, anche ai fini dell'esercizio dei diritti di accesso e della partecipazione al procedimento amministrativo, fermi restando i diritti delle minoranze linguistiche riconosciute. (48)" & vbCr &
                    "[1-bis. Il principio di cui al comma 1 si applica alle amministrazioni regionali e locali nei limiti delle risorse tecnologiche ed organizzative disponibili e nel rispetto della loro autonomia normativa. (46) (44) ]" & vbCr &
                    "1-ter. La tutela giurisdizionale davanti al giudice amministrativo è disciplinata dal codice del processo amministrativo. (45)" & vbCr &
                    "[1-quater. La gestione dei procedimenti amministrativi è attuata dai soggetti di cui all'articolo 2, comma 2, in modo da consentire, mediante strumenti informatici, la possibilità per il cittadino di verificare anche con mezzi telematici i termini previsti ed effettivi per lo specifico procedimento e il relativo stato di avanzamento, nonché di individuare l'ufficio e il funzionario responsabile del procedimento. (47) (49) ]" & vbCr &
                    "[1-quinquies. Tutti i cittadini e le imprese hanno il diritto all'assegnazione di un'identità digitale attraverso la quale accedere e utilizzare i servizi erogati in rete dai soggetti di cui all'articolo 2, comma 2, alle condizioni di cui all'articolo 64. (47) (49) ]" & vbCr &
                    "[1-sexies. Tutti gli iscritti all'Anagrafe nazionale della popolazione residente (ANPR) hanno il diritto di essere identificati dalle pubbliche amministrazioni tramite l'identità digitale di cui al comma 1-quinquies, nonché di inviare comunicazioni e documenti alle pubbliche amministrazioni e di riceverne dalle stesse tramite un domicilio digitale, alle condizioni di cui all'articolo 3-bis. (47) (49) ]" & vbCr & vbCr & vbCr &
                    "(43) Rubrica così sostituita dall'art. 3, comma 1, D.Lgs. 13 dicembre 2017, n. 217. Precedentemente la rubrica era la seguente: «Diritti dei cittadini e delle imprese»." & vbCr &
                    "(44) Comma abrogato dall'art. 3, comma 1, lett. b), D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(45) Comma inserito dall'art. 3, comma 2, D.Lgs. 4 aprile 2006, n. 159 e, successivamente, così sostituito dall'art. 3, comma 17, dell'Allegato 4 al D.Lgs. 2 luglio 2010, n. 104, a decorrere dal 16 settembre 2010, ai sensi di quanto disposto dall'art. 2, comma 1, del medesimo D.Lgs. 104/2010." & vbCr &
                    "(46) Comma inserito dall'art. 3, comma 2, D.Lgs. 4 aprile 2006, n. 159." & vbCr &
                    "(47) Comma aggiunto dall'art. 3, comma 1, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(48) Comma modificato dall'art. 3, comma 1, D.Lgs. 4 aprile 2006, n. 159 e dall'art. 3, comma 1, lett. a), D.Lgs. 30 dicembre 2010, n. 235. Successivamente, il presente comma è stato sostituito dall'art. 3, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Infine, il presente comma è stato così modificato dall'art. 4, comma 1, lett. a), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(49) Comma abrogato dall'art. 4, comma 1, lett. b), D.Lgs. 13 dicembre 2017, n. 217."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 3bis - Identità digitale e Domicilio digitale (57) (50)" Then
                ' The caption's markers (57) and (50) are the numbers of two notes at the end of
                ' this text. Changing them in the caption would break the lookup, because this
                ' comparison and the Add call in Form5_Load must stay equal.
                RichTextBox1.Text = "01. Chiunque ha il diritto di accedere ai servizi on-line offerti dai soggetti di cui all'articolo 2, comma 2, tramite la propria identità digitale e anche attraverso il punto di accesso telematico di cui all'articolo 64-bis. (58) (59)" & vbCr & vbCr &
                    "1. I soggetti di cui all'articolo 2, comma 2, i professionisti tenuti all'iscrizione in albi ed elenchi e i soggetti tenuti all'iscrizione nel registro delle imprese hanno l'obbligo di dotarsi di un domicilio digitale iscritto nell'elenco di cui agli articoli 6-bis o 6-ter. (51)" & vbCr & vbCr &
                    "1-bis. Fermo restando quanto previsto al comma 1, chiunque ha facoltà di eleggere o modificare il proprio domicilio digitale da iscrivere nell'elenco di cui all'articolo 6-quater. Nel caso in cui il domicilio eletto risulti non più attivo si procede alla cancellazione d'ufficio dall'indice di cui all'articolo 6-quater secondo le modalità fissate nelle Linee guida. (65)" & vbCr & vbCr &
                    "1-ter. I domicili digitali di cui ai commi 1, 1-bis e 4-quinquies sono eletti secondo le modalità stabilite con le Linee guida. Le persone fisiche possono altresì eleggere il domicilio digitale avvalendosi del servizio di cui all'articolo 64-bis, di quello reso disponibile on-line dall'Anagrafe nazionale della popolazione residente (ANPR) di cui all'articolo 62, ovvero recandosi presso l'ufficio anagrafe del proprio comune di residenza. (60)" & vbCr & vbCr &
                    "1-quater. I soggetti di cui ai commi 1 e 1-bis hanno l'obbligo di fare un uso diligente del proprio domicilio digitale e di comunicare ogni modifica o variazione del medesimo secondo le modalità fissate nelle Linee guida. Con le stesse Linee guida, fermo restando quanto previsto ai commi 3-bis e 4-bis, sono definite le modalità di gestione e di aggiornamento dell'elenco di cui all'articolo 6-quater anche nei casi di decesso del titolare del domicilio digitale eletto o di impossibilità sopravvenuta di avvalersi del domicilio. (66)" & vbCr & vbCr &
                    "[2. Il domicilio di cui al comma 1 è inserito nell'Anagrafe nazionale della popolazione residente-ANPR e reso disponibile a tutte le pubbliche amministrazioni e ai gestori o esercenti di pubblici servizi. Esso inerisce esclusivamente alle comunicazioni e alle notifiche e costituisce mezzo esclusivo di comunicazione e notifica da parte dei soggetti di cui all'articolo 2, comma 2. (52) (61) ]" & vbCr & vbCr &
                    "[3. Con decreto del Ministro dell'interno, di concerto con il Ministro per la pubblica amministrazione e la semplificazione e il Ministro delegato per l'innovazione tecnologica, sentita l'Agenzia per l'Italia digitale, sono definite le modalità di comunicazione, variazione e cancellazione del proprio domicilio digitale da parte del cittadino, nonché le modalità di consultazione dell'ANPR da parte dei gestori o esercenti di pubblici servizi ai fini del reperimento del domicilio digitale dei propri utenti. (53) ]" & vbCr & vbCr &
                    "3-bis. Con decreto del Presidente del Consiglio dei ministri o del Ministro delegato per la semplificazione e la pubblica amministrazione, sentiti l'AgID e il Garante per la protezione dei dati personali e acquisito il parere della Conferenza unificata, è stabilita la data a decorrere dalla quale le comunicazioni tra i soggetti di cui all'articolo 2, comma 2, e coloro che non hanno provveduto a eleggere un domicilio digitale ai sensi del comma 1-bis, avvengono esclusivamente in forma elettronica. Con lo stesso decreto sono determinate le modalità con le quali ai predetti soggetti è attribuito un domicilio digitale ovvero altre modalità con le quali, anche per superare il divario digitale, i documenti possono essere messi a disposizione e consegnati a coloro che non hanno accesso ad un domicilio digitale. (54)" & vbCr & vbCr &
                    "4. A decorrere dal 1° gennaio 2013, salvo i casi in cui è prevista dalla normativa vigente una diversa modalità di comunicazione o di pubblicazione in via telematica, le amministrazioni pubbliche e i gestori o esercenti di pubblici servizi comunicano con il cittadino esclusivamente tramite il domicilio digitale dallo stesso dichiarato. Per la violazione della presente disposizione si applica l'articolo 18-bis. (67)" & vbCr & vbCr &
                    "4-bis. Fino alla data fissata nel decreto di cui al comma 3-bis, i soggetti di cui all'articolo 2, comma 2, possono predisporre le comunicazioni ai soggetti che non hanno un domicilio digitale ovvero nei casi di domicilio digitale non attivo, non funzionante o non raggiungibile, come documenti informatici sottoscritti con firma digitale o altra firma elettronica qualificata, da conservare nei propri archivi, ed inviare agli stessi, per posta ordinaria o raccomandata con avviso di ricevimento, copia analogica di tali documenti su cui è apposto a stampa il contrassegno di cui all'articolo 23, comma 2-bis o l'indicazione a mezzo stampa del responsabile pro tempore in sostituzione della firma autografa ai sensi dell'articolo 3 del decreto legislativo 12 febbraio 1993, n. 39 ovvero un avviso con le indicazioni delle modalità con le quali i suddetti documenti sono messi a disposizione e consegnati al destinatario. (55)" & vbCr & vbCr &
                    "4-ter. Le disposizioni di cui al comma 4-bis soddisfano a tutti gli effetti di legge gli obblighi di conservazione e di esibizione dei documenti previsti dalla legislazione vigente laddove la copia analogica inviata al cittadino (64) contenga una dicitura che specifichi che il documento informatico, da cui la copia è tratta, è stato predisposto come documento nativo digitale ed è disponibile presso l'amministrazione. (62)" & vbCr & vbCr &
                    "4-quater. La copia analogica con l'indicazione a mezzo stampa del responsabile in sostituzione della firma autografa ai sensi dell'articolo 3 del decreto legislativo 12 febbraio 1993, n. 39, soddisfa le condizioni di cui all'articolo 23, comma 2-bis, salvo i casi in cui il documento rappresenti, per propria natura, una certificazione rilasciata dall'amministrazione da utilizzarsi nei rapporti tra privati. (56)" & vbCr & vbCr &
                    "4-quinquies. E' possibile eleggere anche un domicilio digitale speciale per determinati atti, procedimenti o affari. In tal caso, ferma restando la validità ai fini delle comunicazioni elettroniche aventi valore legale, colui che lo ha eletto non può opporre eccezioni relative alla forma e alla data della spedizione e del ricevimento delle comunicazioni o notificazioni ivi indirizzate. (63)" & vbCr & vbCr &
                    "5. Dall'attuazione delle disposizioni di cui al presente articolo non devono derivare nuovi o maggiori oneri a carico della finanza pubblica." & vbCr & vbCr & vbCr &
                    "(50) Articolo inserito dall'art. 4, comma 1, D.L. 18 ottobre 2012, n. 179, convertito, con modificazioni, dalla L. 17 dicembre 2012, n. 221." & vbCr &
                    "(51) Comma modificato dall'art. 1, comma 617, L. 23 dicembre 2014, n. 190, a decorrere dal 1° gennaio 2015 e sostituito dall'art. 4, comma 1, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così sostituito dall'art. 5, comma 1, lett. c), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(52) Comma così modificato dall'art. 4, comma 1, lett. c), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016; per l'efficacia di tale disposizione vedi l'art. 62, comma 1, del citato D.Lgs. n. 179/2016." & vbCr &
                    "(53) Comma abrogato dall'art. 4, comma 1, lett. d), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(54) Comma inserito dall'art. 4, comma 1, lett. e), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016; per l'efficacia di tale disposizione vedi gli artt. 62, comma 1, e 63, comma 1, del citato D.Lgs. n. 179/2016. Successivamente, il presente comma è stato sostituito dall'art. 5, comma 1, lett. f), D.Lgs. 13 dicembre 2017, n. 217 e così modificato dall'art. 24, comma 1, lett. a), n. 4), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120, e dall'art. 38, comma 2, lett. a), n. 2), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(55) Comma modificato dall'art. 4, comma 1, lett. f), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016, e dall'art. 5, comma 1, lett. g), D.Lgs. 13 dicembre 2017, n. 217. Successivamente, il presente comma è stato sostituito dall'art. 24, comma 1, lett. a), n. 5), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120, e così modificato dall'art. 38, comma 2, lett. a), n. 3), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(56) Comma modificato dall'art. 4, comma 1, lett. g), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così modificato dall'art. 38, comma 2, lett. a), n. 5), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(57) Rubrica sostituita dall'art. 4, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, la presente rubrica è stata così sostituita dall'art. 5, comma 1, lett. a), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(58) Comma premesso dall'art. 5, comma 1, lett. b), D.Lgs. 13 dicembre 2017, n. 217 e, successivamente, così modificato dall'art. 24, comma 1, lett. a), n. 1), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120." & vbCr &
                    "(59) Sui termini per il riconoscimento del diritto previsto dal presente comma vedi l'art. 65, comma 1, D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(60) Comma inserito dall'art. 5, comma 1, lett. d), D.Lgs. 13 dicembre 2017, n. 217 e, successivamente, così modificato dall'art. 38, comma 2, lett. a), n. 1), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108, e dall'art. 27, comma 1, lett. a), D.L. 6 novembre 2021, n. 152, convertito, con modificazioni, dalla L. 29 dicembre 2021, n. 233." & vbCr &
                    "(61) Comma abrogato dall'art. 5, comma 1, lett. e), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(62) Comma così modificato dagli artt. 5, comma 1, lett. h), e 66, comma 1, D.Lgs. 13 dicembre 2017, n. 217 e, successivamente, dall'art. 38, comma 2, lett. a), n. 4), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(63) Comma inserito dall'art. 4, comma 1, lett. h), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così modificato dall'art. 5, comma 1, lett. i), nn. 1) e 2), D.Lgs. 13 dicembre 2017, n. 217, dall'art. 24, comma 1, lett. a), n. 6), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120, e dall'art. 38, comma 2, lett. a), n. 6), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(64) A norma dell'art. 61, comma 2, lett. d), D.Lgs. 26 agosto 2016, n. 179, nel presente provvedimento la parola «cittadino», ovunque ricorrente, si intende come «persona fisica»." & vbCr &
                    "(65) Comma inserito dall'art. 5, comma 1, lett. d), D.Lgs. 13 dicembre 2017, n. 217 e, successivamente, così modificato dall'art. 24, comma 1, lett. a), n. 2), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120, e dall'art. 38, comma 2, lett. a), n. 01), D.L. 31 maggio 2021, n. 77, convertito, con modificazioni, dalla L. 29 luglio 2021, n. 108." & vbCr &
                    "(66) Comma inserito dall'art. 5, comma 1, lett. d), D.Lgs. 13 dicembre 2017, n. 217 e, successivamente, così modificato dall'art. 24, comma 1, lett. a), n. 3), D.L. 16 luglio 2020, n. 76, convertito, con modificazioni, dalla L. 11 settembre 2020, n. 120." & vbCr &
                    "(67) Comma così modificato dall'art. 30, comma 8-bis, lett. a), D.L. 30 aprile 2022, n. 36, convertito, con modificazioni, dalla L. 29 giugno 2022, n. 79."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 4 - Partecipazione al procedimento amministrativo informatico (1)" Then
                ' The opening and closing square brackets are literal characters that enclose both
                ' paragraphs. The note (1) matches the marker in this article's caption.
                RichTextBox1.Text = "[1. La partecipazione al procedimento amministrativo e il diritto di accesso ai documenti amministrativi sono esercitabili mediante l'uso delle tecnologie dell'informazione e della comunicazione secondo quanto disposto dagli articoli 59 e 60 del decreto del Presidente della Repubblica 28 dicembre 2000, n. 445." & vbCr & vbCr &
                    "2. Ogni atto e documento può essere trasmesso alle pubbliche am-ministrazioni con l'uso delle tecnologie dell'informazione e della co-municazione se formato ed inviato nel rispetto della vigente normativa. ]" & vbCr & vbCr & vbCr &
                    "(1) Articolo abrogato dall'art. 64, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 5 - Effettuazione di pagamenti con modalità informatiche (68)" Then
                ' The caption's marker (68) is the first note listed after the three vbCr. Markers
                ' in the paragraphs, such as (69) and (70), refer to the notes that follow it.
                RichTextBox1.Text = "1. I soggetti di cui all'articolo 2, comma 2, sono obbligati ad accettare, tramite la piattaforma di cui al comma 2, i pagamenti spettanti a qualsiasi titolo attraverso sistemi di pagamento elettronico, ivi inclusi, per i micro-pagamenti, quelli basati sull'uso del credito telefonico. Tramite la piattaforma elettronica di cui al comma 2, resta ferma la possibilità di accettare anche altre forme di pagamento elettronico, senza discriminazione in relazione allo schema di pagamento abilitato per ciascuna tipologia di strumento di pagamento elettronico come definita ai sensi dell'articolo 2, punti 33), 34) e 35) del regolamento UE 2015/751 del Parlamento europeo e del Consiglio del 29 aprile 2015 relativo alle commissioni interbancarie sulle operazioni di pagamento basate su carta. (69)" & vbCr & vbCr &
                    "2. Al fine di dare attuazione al comma 1, la Presidenza del Consiglio dei ministri mette a disposizione, attraverso il Sistema pubblico di connettività, una piattaforma tecnologica per l'interconnessione e l'interoperabilità tra le pubbliche amministrazioni e i prestatori di servizi di pagamento abilitati, al fine di assicurare, attraverso gli strumenti di cui all'articolo 64, l'autenticazione dei soggetti interessati all'operazione in tutta la gestione del processo di pagamento. (70) (75) (79)" & vbCr & vbCr &
                    "[2-bis. Ai sensi dell'articolo 71, e sentita la Banca d'Italia, sono determinate le modalità di attuazione del comma 1, inclusi gli obblighi di pubblicazione di dati e le informazioni strumentali all'utilizzo degli strumenti di pagamento di cui al medesimo comma. ] (71) (77)" & vbCr & vbCr &
                    "2-ter. I soggetti di cui all'articolo 2, comma 2, consentono di effettuare pagamenti elettronici tramite la piattaforma di cui al comma 2 anche per il pagamento spontaneo di tributi di cui all'articolo 2-bis del decreto-legge 22 ottobre 2016, n. 193, convertito, con modificazioni dalla legge 1° dicembre 2016, n. 225. (74)" & vbCr & vbCr &
                    "2-quater. I prestatori di servizi di pagamento abilitati eseguono pagamenti a favore delle pubbliche amministrazioni attraverso l'utilizzo della piattaforma di cui al comma 2. Resta fermo il sistema dei versamenti unitari di cui all'articolo 17 e seguenti del decreto legislativo 9 luglio 1997, n. 241, Capo III, fino all'adozione di un decreto del Presidente del Consiglio dei ministri o del Ministro delegato, su proposta del Ministro dell'economia e delle finanze, di concerto con il Ministro del lavoro e delle politiche sociali, sentite l'Agenzia delle entrate e l'AgID, che fissa, anche in maniera progressiva, le modalità tecniche per l'effettuazione dei pagamenti tributari e contributivi tramite la piattaforma di cui al comma 2. (74) (80)" & vbCr & vbCr &
                    "2-quinquies. Tramite la piattaforma di cui al comma 2, le informazioni sui pagamenti sono messe a disposizione anche del Ministero dell'economia e delle finanze - Dipartimento Ragioneria generale dello Stato. (74)" & vbCr & vbCr &
                    "2-sexies. La piattaforma tecnologica di cui al comma 2 può essere utilizzata anche per facilitare e automatizzare, attraverso i pagamenti elettronici, i processi di certificazione fiscale tra soggetti privati, tra cui la fatturazione elettronica e la memorizzazione e trasmissione dei dati dei corrispettivi giornalieri di cui agli articoli 1 e 2 del decreto legislativo 5 agosto 2015, n. 127. (76)" & vbCr & vbCr &
                    "2-septies. Con decreto del Presidente del Consiglio dei Ministri o del Ministro delegato per l'innovazione tecnologica e la digitalizzazione, di concerto con il Ministro dell'economia e delle finanze, sono definite le regole tecniche di funzionamento della piattaforma tecnologica e dei processi di cui al comma 2-sexies. (76) (81)" & vbCr & vbCr &
                    "[3. Dalle previsioni di cui alla lettera a) del comma 1 possono essere escluse le operazioni di pagamento per le quali la verifica del buon fine dello stesso debba essere contestuale all'erogazione del servizio; in questi casi devono comunque essere rese disponibili modalità di pagamento di cui alla lettera b) del medesimo comma 1. (72) ]" & vbCr & vbCr &
                    "[3-bis. I micro-pagamenti dovuti a titolo di corrispettivo dalle pubbliche amministrazioni di cui all'articolo 1, comma 450, della legge 27 dicembre 2006, n. 296, come modificato dall'articolo 7, comma 2, del decreto-legge 7 maggio 2012, n. 52, convertito, con modificazioni, dalla legge 6 luglio 2012, n. 94, per i contratti di acquisto di beni e servizi conclusi tramite gli strumenti elettronici di cui al medesimo articolo 1, comma 450, stipulati nelle forme di cui all'articolo 11, comma 13, del codice di cui al decreto legislativo 12 aprile 2006, n. 163, e successive modificazioni, sono effettuati mediante strumenti elettronici di pagamento se richiesto dalle imprese fornitrici. (72) ]" & vbCr & vbCr &
                    "[3-ter. Con decreto del Ministero dell'economia e delle finanze da pubblicare entro il 1° marzo 2013 sono definiti i micro-pagamenti in relazione al volume complessivo del contratto e sono adeguate alle finalità di cui al comma 3-bis le norme relative alle procedure di pagamento delle pubbliche amministrazioni di cui al citato articolo 1, comma 450, della legge n. 296 del 2006. Le medesime pubbliche amministrazioni provvedono ad adeguare le proprie norme al fine di consentire il pagamento elettronico per gli acquisti di cui al comma 3-bis entro il 1° gennaio 2013. (72) ]" & vbCr & vbCr &
                    "4. L'Agenzia per l'Italia digitale, sentita la Banca d'Italia, definisce linee guida per la specifica dei codici identificativi del pagamento di cui al comma 1 e le modalità attraverso le quali il prestatore dei servizi di pagamento mette a disposizione dell'ente le informazioni relative al pagamento medesimo. (73) (75)" & vbCr & vbCr &
                    "5. Le attività previste dal presente articolo si svolgono con le risorse umane, finanziarie e strumentali disponibili a legislazione vigente." & vbCr & vbCr & vbCr &
                    "(68) Articolo sostituito dall'art. 4, comma 1, D.Lgs. 30 dicembre 2010, n. 235, modificato dall'art. 6-ter, comma 1, D.L. 9 febbraio 2012, n. 5, convertito, con modificazioni, dalla L. 4 aprile 2012, n. 35 e, successivamente, così sostituito dall'art. 15, comma 1, D.L. 18 ottobre 2012, n. 179, convertito, con modificazioni, dalla L. 17 dicembre 2012, n. 221." & vbCr &
                    "(69) Comma sostituito dall'art. 5, comma 1, lett. a), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016 e, successivamente, così modificato dall'art. 6, comma 1, lett. a), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(70) Comma sostituito dall'art. 5, comma 1, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così modificato dall'art. 42, comma 3, D.L. 30 dicembre 2019, n. 162, convertito, con modificazioni, dalla L. 28 febbraio 2020, n. 8." & vbCr &
                    "(71) Comma inserito dall'art. 5, comma 1, lett. c), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(72) Comma abrogato dall'art. 5, comma 1, lett. d), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016." & vbCr &
                    "(73) Comma modificato dall'art. 5, comma 1, lett. e), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto disposto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016. Successivamente, il presente comma è stato così modificato dall'art. 27, comma 1, lett. b), n. 2), D.L. 6 novembre 2021, n. 152, convertito, con modificazioni, dalla L. 29 dicembre 2021, n. 233." & vbCr &
                    "(74) Comma inserito dall'art. 6, comma 1, lett. b), D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(75) Per il trasferimento dei compiti e della gestione della piattaforma di cui al presente comma vedi l'art. 8, comma 1, D.L. 14 dicembre 2018, n. 135, convertito, con modificazioni, dalla L. 11 febbraio 2019, n. 12." & vbCr &
                    "(76) Comma inserito dall'art. 21, comma 1, D.L. 26 ottobre 2019, n. 124, convertito, con modificazioni, dalla L. 19 dicembre 2019, n. 157." & vbCr &
                    "(77) Comma abrogato dall'art. 27, comma 1, lett. b), n. 1), D.L. 6 novembre 2021, n. 152, convertito, con modificazioni, dalla L. 29 dicembre 2021, n. 233." & vbCr &
                    "(78) In attuazione di quanto disposto dal presente comma vedi il Comunicato 3 luglio 2018." & vbCr &
                    "(79) Vedi, anche, l'art. 65, comma 2, D.Lgs. 13 dicembre 2017, n. 217.(80) Vedi, anche, l'art. 65, comma 3, D.Lgs. 13 dicembre 2017, n. 217." & vbCr &
                    "(81) In attuazione di quanto disposto dal presente comma vedi il D.M. 12 dicembre 2020."
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)" Then
                ' The caption's (1) refers to note (1) at the end of this text. Art. 4 also uses
                ' (1) for its own note, because each text numbers its notes independently.
                RichTextBox1.Text = "1. La presentazione di istanze, dichiarazioni, dati e lo scambio di informazioni e documenti, anche a fini statistici, tra le imprese e le amministrazioni pubbliche avviene esclusivamente utilizzando le tecnologie dell'informazione e della comunicazione. Con le medesime modalità le amministrazioni pubbliche adottano e comunicano atti e provvedimenti amministrativi nei confronti delle imprese." & vbCr & vbCr &
                    "2. Con decreto del Presidente del Consiglio dei Ministri, su proposta del Ministro per la pubblica amministrazione e l'innovazione, di concerto con il Ministro dello sviluppo economico e con il Ministro per la semplificazione normativa, sono adottate le modalità di attuazione del comma 1 da parte delle pubbliche amministrazioni centrali e fissati i relativi termini. (2)" & vbCr & vbCr &
                    "3. AgID (3), anche avvalendosi degli uffici di cui all'articolo 17, provvede alla verifica dell'attuazione del comma 1 secondo le modalità e i ter-mini indicati nel decreto di cui al comma 2." & vbCr & vbCr &
                    "4. Il Governo promuove l'intesa con regioni ed enti locali in sede di Conferenza unificata per l'adozione degli indirizzi utili alla realizzazione delle finalità di cui al comma 1." & vbCr & vbCr & vbCr &
                    "(1) Articolo inserito dall'art. 4, comma 2, D.Lgs. 30 dicembre 2010, n. 235." & vbCr &
                    "(2) Il provvedimento previsto dal presente comma è stato emanato con D.P.C.M. 22 luglio 2011." & vbCr &
                    "(3) Nel presente provvedimento la parola: «DigitPA», ovunque ricorrente, è stata sostituita dalla parola: «AgID», ai sensi di quanto disposto dall'art. 61, comma 2, lett. b), D.Lgs. 26 agosto 2016, n. 179, a decorrere dal 14 settembre 2016, ai sensi di quanto previsto dall'art. 66, comma 1, del medesimo D.Lgs. n. 179/2016."
            End If

            '************************************
            ' Direttiva Aziendale
            '************************************
        ElseIf Label1.Text = "Direttiva Aziendale" Then
            ' Two articles only, matching the two captions added for this heading in Form5_Load.
            ' This is the third "Art. 1 - Definizioni", again told apart by the heading test.
            If CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 1 - Definizioni" Then
                ' A one-sentence text with no line breaks, shown for index 0 when Label1 is
                ' Direttiva Aziendale.
                RichTextBox1.Text = "L'azienda 'BraneVio' non vende software, ma distribuisce gratuitamente strumenti per il cittadino, guadagnando dai servizi offerti e dalle pubblicità"
            ElseIf CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem) = "Art. 2 - Campi di applicazione" Then
                ' An introduction line followed by seven numbered lines, each joined by a single
                ' vbCr, so the panel shows eight lines and no empty ones.
                RichTextBox1.Text = "La suddetta azienda opera nei settori in elenco:" & vbCr &
                    "1. Farmaceutico" & vbCr &
                    "2. Medico" & vbCr &
                    "3. Editoriale" & vbCr &
                    "4. Assicurativo" & vbCr &
                    "5. Amministrativo" & vbCr &
                    "6. Condominiale" & vbCr &
                    "7. Fiscale"
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces the whole content of Form1.ListBox2 with the captions ticked here, in list order,
    ''' then passes the heading to Form1.ritratta and closes. For example, with Codice Civile open
    ''' and Art. 2 and Art. 4 ticked, ListBox2 ends up with those two captions, and the next Load of
    ''' Codice Civile ticks indexes 1 and 3 again.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' salvataggio nella ListBox2 degli articoli selezionati
        Dim cx As Integer = 0

        ' Cleared first because Load ticked every saved caption that matches; appending instead
        ' would store those twice. Entries that match no caption of the open code are dropped as
        ' well, and with nothing ticked ListBox2 ends up empty.
        Form1.ListBox2.Items.Clear()

        ' inserimento in listbox2 dell'articolo selezionato
        While cx < CheckedListBox1.Items.Count
            ' The Add call below reads the caption through SelectedItem, so the item at cx has to
            ' be selected. Each call also raises SelectedIndexChanged and reloads the text panel.
            CheckedListBox1.SetSelected(cx, True)
            ' The check state is read by index, and selecting the item above does not change it.
            If CheckedListBox1.GetItemCheckState(cx) = CheckState.Checked Then
                ' Storing the caption is what lets Form5_Load find and tick this article again the
                ' next time the window opens.
                Form1.ListBox2.Items.Add(CheckedListBox1.GetItemText(CheckedListBox1.SelectedItem))
            End If

            ' When the list is empty the loop never runs and ListBox2 stays cleared. Otherwise the
            ' last index stays selected after the loop, so the panel shows that article's text
            ' until the window closes.
            cx = cx + 1
        End While

        ' Called only after ListBox2 has been refilled, so anything ritratta reads from it is
        ' already the new list. Label1 holds the heading of the code shown.
        Form1.ritratta(Label1.Text)
        ' Close runs after ritratta returns, so this window is still open while ritratta runs.
        ' Nothing in this method runs after Close.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The cancel path. It neither clears nor refills Form1.ListBox2 and does not call
    ''' Form1.ritratta, so the only lasting change left in Form1 is the ListBox2 selection moved
    ''' during Load.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Form1.ListBox2 keeps its entries, so ticks changed in this window are not stored. The
        ' selection that Form5_Load moved in ListBox2 stays where it was left.
        Me.Close()
    End Sub
End Class
