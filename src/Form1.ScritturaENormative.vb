' Handles a form's file list and its record of legal codes and their articles. A double-click on
' ListView2 opens the file by its extension: Office files and PDFs go to a desktop program found
' by probing folders, and pictures are shown in Form2. Button3 opens Form4 with a box ticked for
' each code named in ListBox1. memorizza_normative, ritratta and the two articoli overloads copy
' list boxes into arrays. Which set of arrays they use follows ComboBox1.SelectedIndex, 0 or 1, so
' it must not change between showing a case and saving it.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The extension is the text after the last dot of the focused item's name, and it picks the
    ''' program to run. For example, "atto.v2.docx" splits into "atto", "v2" and "docx", so "docx"
    ''' selects winword.exe. A name with no dot splits into one element, the whole name, which
    ''' matches no extension. The handler reads ListView2.FocusedItem, so it relies on an item
    ''' having focus when the double-click arrives.
    ''' </summary>
    Private Sub ListView2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListView2.MouseDoubleClick
        ' This holds the folder of the program that was found, for Office and for Acrobat. It
        ' stays empty when no probed folder exists, and the Length check further down turns that
        ' into the error message.
        Dim percorso_ms_office As String = ""
        Dim eseguibile As String = ""
        Dim documento As String()
        ' trovato is True only for the Office extensions, and only then does the folder probe run.
        Dim trovato As Boolean = False
        ' immagine marks a picture that was already shown in Form2, so no unknown-extension
        ' message follows for it.
        Dim immagine As Boolean = False
        documento = Split(ListView2.Items(ListView2.FocusedItem.Index).Text, ".")
        If documento(documento.Count - 1) = "doc" Or documento(documento.Count - 1) = "docx" Then
            eseguibile = "\winword.exe"
            trovato = True
        ElseIf documento(documento.Count - 1) = "xls" Or documento(documento.Count - 1) = "xlsx" Then
            eseguibile = "\excel.exe"
            trovato = True
        ElseIf documento(documento.Count - 1) = "pps" Or documento(documento.Count - 1) = "ppsx" Or documento(documento.Count - 1) = "ppt" Or documento(documento.Count - 1) = "pptx" Then
            eseguibile = "\powerpnt.exe"
            trovato = True
        Else
            trovato = False
        End If
        ' The probe tests folders in order, Office16 first and then Office15, 14, 12, 11 and 10,
        ' with the unversioned "Office" folder last. For each version it tests several bases and
        ' layouts, and the first folder that exists wins. Reordering these branches changes which
        ' installed version opens the file when several are present. Appending " (x86)" to a base
        ' turns "C:\Program Files" into "C:\Program Files (x86)".
        If trovato = True Then
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office"
            End If
        ElseIf documento(documento.Count - 1) = "pdf" Then
            ' Only one Acrobat folder is tested. If it is missing, percorso_ms_office stays empty
            ' and the error message is shown instead.
            eseguibile = "\Acrobat.exe"
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat") Then
                percorso_ms_office = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat"
            End If
        ElseIf documento(documento.Count - 1) = "png" Or documento(documento.Count - 1) = "jpg" Or documento(documento.Count - 1) = "jpeg" _
            Or documento(documento.Count - 1) = "bmp" Or documento(documento.Count - 1) = "gif" Or documento(documento.Count - 1) = "ico" Then
            ' Marking the picture here keeps the final ElseIf from reporting its extension as
            ' unknown.
            immagine = True
            Form2.Show()
            ' Image.FromFile keeps the file open until the Image is disposed, so the shown picture
            ' stays locked on disk while it is loaded. The picture shown before is disposed here.
            If Form2.PictureBox1.Image IsNot Nothing Then Form2.PictureBox1.Image.Dispose()
            ' The picture's path is built from directory_lista1 and the item text. Office and PDF
            ' files instead take their folder from list, at the same index as the item.
            Form2.PictureBox1.Image = System.Drawing.Image.FromFile(directory_lista1 + "\" + ListView2.Items(ListView2.FocusedItem.Index).Text)
            ' StretchImage scales the picture to the size of the box without keeping its
            ' proportions.
            Form2.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            Form2.Text = ListView2.Items(ListView2.FocusedItem.Index).Text
        End If
        ' eseguibile is set only for Office and PDF extensions, and each value set is longer than
        ' one character. Pictures and unknown extensions leave it empty.
        If eseguibile.Length > 1 Then
            If percorso_ms_office.Length > 1 Then
                ' list is read at the focused item's index, so its entries must stay in the same
                ' order as ListView2's items. Only the folder is taken from the entry, and the
                ' item text supplies the file name.
                Dim folderPath As String = Path.GetDirectoryName(list(ListView2.FocusedItem.Index))

                ' The document path is wrapped in quotes so that spaces stay inside one argument.
                ' For example, folder "C:\Atti Causa" and item "memoria.docx" give the argument
                ' "C:\Atti Causa\memoria.docx" with quotes on both ends.
                Process.Start(percorso_ms_office + eseguibile, """" + folderPath + "\" + ListView2.Items(ListView2.FocusedItem.Index).Text + """")
            Else
                ' This message is shown when the extension was recognised but no folder of its
                ' program was found.
                MsgBox("Errore nell'apertura del File", MsgBoxStyle.Critical, title:="Legal Platform")
            End If
        ElseIf immagine = False Then
                MsgBox("Estensione del file non riconosciuto", MsgBoxStyle.Critical, title:="Legal Platform")
        End If
    End Sub

    ''' <summary>
    ''' Opens Form4 and ticks the box that matches each code listed in ListBox1. Boxes are only ever
    ''' set to True, never cleared, so a box already ticked in Form4 stays ticked. Names other than
    ''' the five below are ignored, and an empty list shows Form4 with nothing changed.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim a As Integer
        Form4.Show()
        If ListBox1.Items.Count > 0 Then
            For a = 0 To ListBox1.Items.Count - 1
                ' Each item is read by selecting it and then reading SelectedItem. This relies on
                ' SelectedItem being the item just selected, which holds when ListBox1 allows one
                ' selection at a time. The selection is left on the last item.
                ListBox1.SetSelected(a, True)
                If (ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Civile") Then
                    Form4.CheckBox1.Checked = True
                ElseIf (ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice Penale") Then
                    Form4.CheckBox2.Checked = True
                ElseIf (ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice delle Comunicazioni Elettroniche") Then
                    Form4.CheckBox3.Checked = True
                ElseIf (ListBox1.GetItemText(ListBox1.SelectedItem) = "Codice dell'amministrazione digitale") Then
                    Form4.CheckBox4.Checked = True
                ElseIf (ListBox1.GetItemText(ListBox1.SelectedItem) = "Direttiva Aziendale") Then
                    Form4.CheckBox5.Checked = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Called by Form4's Salva e Chiudi: stores ListBox1's codes into the current case's list.
    ''' </summary>
    Public Sub memorizza_normative()
        ' Index 0 writes lista_normative and index 1 writes lista_normative1. Any other index,
        ' such as -1 when nothing is chosen, stores nothing.
        If ComboBox1.SelectedIndex = 0 Then
            memorizza(ListBox1, lista_normative)
        ElseIf ComboBox1.SelectedIndex = 1 Then
            memorizza(ListBox1, lista_normative1)
        End If
    End Sub

    ''' <summary>
    ''' Form5 is opened without a code being passed to it. Its later call to ritratta supplies the
    ''' code name.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        Form5.Show()
    End Sub

    ''' <summary>
    ''' Called by Form5's Salva e Chiudi after ListBox2 has been refilled: stores its articles into
    ''' the array of that code in the current case.
    ''' </summary>
    Public Sub ritratta(normativa As String)
        ' salva True picks the storing branch of the array overload.
        articoli(normativa, True)
    End Sub

    ''' <summary>
    ''' Picks the articles' array of normativa in the current case, then stores ListBox2 into it
    ''' (salva) or shows it in ListBox2.
    ''' </summary>
    Private Sub articoli(normativa As String, salva As Boolean)
        ' Each case has its own five arrays, and the ones ending in 1 belong to index 1. An
        ' unknown code name or any other index leaves everything untouched. Each call inside the
        ' Select goes to the String() overload, because its argument is an array field and not a
        ' String, so there is no recursion.
        If ComboBox1.SelectedIndex = 0 Then
            Select Case normativa
                Case "Codice Civile" : articoli(codice_civile, salva)
                Case "Codice Penale" : articoli(codice_penale, salva)
                Case "Codice delle Comunicazioni Elettroniche" : articoli(codice_comunicazioni_elettroniche, salva)
                Case "Codice dell'amministrazione digitale" : articoli(codice_amministrazione_digitale, salva)
                Case "Direttiva Aziendale" : articoli(direttiva_aziendale, salva)
            End Select
        ElseIf ComboBox1.SelectedIndex = 1 Then
            Select Case normativa
                Case "Codice Civile" : articoli(codice_civile1, salva)
                Case "Codice Penale" : articoli(codice_penale1, salva)
                Case "Codice delle Comunicazioni Elettroniche" : articoli(codice_comunicazioni_elettroniche1, salva)
                Case "Codice dell'amministrazione digitale" : articoli(codice_amministrazione_digitale1, salva)
                Case "Direttiva Aziendale" : articoli(direttiva_aziendale1, salva)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' lista is passed ByRef. If a new array is assigned to it inside, the field named in the
    ''' Select Case receives that new array, not just a local copy.
    ''' </summary>
    Private Sub articoli(ByRef lista As String(), salva As Boolean)
        If salva Then
            ' With salva True, ListBox2's items are passed to memorizza together with the chosen
            ' array.
            memorizza(ListBox2, lista)
        Else
            ' With salva False, the chosen array is passed to mostra to be shown in ListBox2.
            mostra(lista, ListBox2)
        End If
    End Sub

End Class
