' Lets the user pick a folder in ListBox3, list its files in ListView1, and open a listed file.
' Picking a folder stores it in directory_lista1 and fills ListView1 with that folder's pictures,
' PDFs and doc or docx files, each with a small icon. Picking an item then shows a picture in
' Form2, or starts an external program found by probing install folders, passing it the quoted
' file path. directory_lista1 is the state the two handlers share, so a folder must be chosen
' before any file can open. The Load handler presets two controls, fills fixed lists of legal
' texts and points eight WebView2 controls at their start pages.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Decides how to open the focused file. Document extensions set software to an executable name
    ''' and set apri_documento; picture extensions set apri_immagine and display in Form2. The final
    ''' block then either launches the program or shows an error. The strings start empty and the
    ''' flags start False, so an unknown extension falls through to the "extension not recognised"
    ''' message.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Holds the folder where the program was found. It stays empty if no candidate folder
        ' exists, and the final check reads that as failure.
        Dim percorso As String = ""
        Dim software As String = ""
        Dim documento() As String
        Dim apri_documento As Boolean = False
        Dim apri_immagine As Boolean = False
        ' The extension is whatever follows the last dot. "atto.v2.docx" splits into three parts
        ' and gives "docx". A name with no dot yields the whole name, which then matches no
        ' branch. The name is lower-cased first, so "Atto.DOCX" opens like "atto.docx".
        ' Clearing the list for another folder can change the selection with no item focused:
        ' then there is nothing to open.
        If ListView1.FocusedItem Is Nothing Then Exit Sub
        ' The focused item's text is the bare file name placed there by
        ' ListBox3_SelectedIndexChanged. documento(documento.Count - 1) is its extension in every
        ' test below.
        documento = Split(ListView1.Items(ListView1.FocusedItem.Index).Text.ToLower, ".")
        ' Each document group sets the same flag and differs only in the executable name. That
        ' name starts with a backslash so it can be appended straight onto the folder found below.
        If documento(documento.Count - 1) = "doc" Or documento(documento.Count - 1) = "docx" Then
            software = "\winword.exe"
            apri_documento = True
        ElseIf documento(documento.Count - 1) = "xls" Or documento(documento.Count - 1) = "xlsx" Then
            software = "\excel.exe"
            apri_documento = True
        ElseIf documento(documento.Count - 1) = "pps" Or documento(documento.Count - 1) = "ppsx" Or documento(documento.Count - 1) = "ppt" Or documento(documento.Count - 1) = "pptx" Then
            software = "\powerpnt.exe"
            apri_documento = True
        Else
            ' Any other extension, including pdf and pictures, leaves the flag False, so the
            ' ElseIf branches after the folder search handle it.
            apri_documento = False
        End If

        If apri_documento = True Then
            ' Probes candidate install folders in a fixed order and keeps the first that exists:
            ' version 16, then 15, 14, 12, 11 and 10, and finally an unnumbered folder, so the
            ' newest version present wins. Each version tries the two SpecialDirectories base
            ' folders, with and without a root subfolder and a " (x86)" suffix. For example, a
            ' base of C:\Program Files plus " (x86)" gives C:\Program Files (x86). Only the
            ' folder's existence is tested here; the executable inside it is not checked.
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office16"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office16"


            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office15"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office15"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office14"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office14"


            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office12"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office12"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office11"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office11"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office10"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office10"

            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.Programs & " (x86)\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Microsoft Office\root\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\Office"
            ElseIf Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & " (x86)\Microsoft Office\root\Office"
            End If

        ElseIf documento(documento.Count - 1) = "pdf" Then
            software = "\Acrobat.exe"
            If Directory.Exists(My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat") = True Then
                percorso = My.Computer.FileSystem.SpecialDirectories.ProgramFiles & "\Adobe\Acrobat DC\Acrobat"
            End If
        ElseIf documento(documento.Count - 1) = "png" Or documento(documento.Count - 1) = "jpg" Or documento(documento.Count - 1) = "jpeg" Or documento(documento.Count - 1) = "bmp" _
            Or documento(documento.Count - 1) = "gif" Or documento(documento.Count - 1) = "ico" Then
            ' Pictures are shown inside the application, not by an external program. software
            ' stays empty, and apri_immagine stops the final block from reporting an unknown
            ' extension.
            apri_immagine = True
            ' The default Form2 instance is reused, so each new picture replaces the previous one
            ' in the same window.
            Form2.Show()
            ' Image.FromFile keeps the file open while the image is in use, so the picture file
            ' cannot be renamed or deleted while it is displayed. The picture shown before is
            ' disposed, which closes its file.
            If Form2.PictureBox1.Image IsNot Nothing Then Form2.PictureBox1.Image.Dispose()
            ' Path.Combine joins the folder stored by ListBox3_SelectedIndexChanged with the item
            ' text, which is the bare file name.
            Form2.PictureBox1.Image = System.Drawing.Image.FromFile(Path.Combine(directory_lista1, ListView1.Items(ListView1.FocusedItem.Index).Text))
            ' StretchImage fills the whole box, so a picture whose proportions differ from the
            ' box's is distorted.
            Form2.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
            ' The window title shows the file name of the picture on display.
            Form2.Text = ListView1.Items(ListView1.FocusedItem.Index).Text
        End If


        ' Length > 1 tests whether a value was ever set. Both strings start empty, and every value
        ' assigned is longer than one character; for example, "\excel.exe" has ten.
        If software.Length > 1 Then
            If percorso.Length > 1 Then
                ' The file path is wrapped in double quotes (Chr(34)) so that a path containing
                ' spaces reaches the program as one argument. For example, folder
                ' C:\Pratiche\Cliente 1 and item atto.docx give "C:\Pratiche\Cliente 1\atto.docx"
                ' with the quotes.
                Process.Start(percorso & software, Chr(34) & directory_lista1 & "\" & ListView1.Items(ListView1.FocusedItem.Index).Text & Chr(34))
            Else
                ' Reached when a known document or PDF type has no program folder on this machine.
                MsgBox("Errore nell'apertura del File", MsgBoxStyle.Critical, "Legal Platform")
            End If
        Else
            ' A picture has already been shown in Form2, so no message is needed.
            If apri_immagine = False Then
                MsgBox("Estensione del file non riconosciuto", MsgBoxStyle.Critical, "Legal Platform")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs once when the form loads, before the user can pick a folder or file.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selecting index 0 requires ComboBox1 to hold at least one item when the form loads.
        ComboBox1.SelectedIndex = 0
        TextBox1.Text = "Cliente1"
        'Inserimento normativa codice comunicazioni elettroniche
        codice_comunicazioni_elettroniche(0) = "Art. 4 - Obiettivi generali della disciplina di reti e servizi di comunicazione elettronica"
        ' Each array here is filled only at indexes 0 and 1, so each must have room for two
        ' entries. An upper bound below 1 would throw IndexOutOfRangeException during Load.
        codice_comunicazioni_elettroniche(1) = "Art. 5 - Regioni ed Enti locali"

        'Inserimento normativa
        lista_normative1(0) = "Codice Penale"
        lista_normative1(1) = "Codice dell'amministrazione digitale"

        'Inserimento normativa codice Penale
        codice_penale1(0) = "Art. 2 - Successione di leggi penali"
        codice_penale1(1) = "Art. 5 - Ignoranza della legge penale"

        'Inserimento normativa codice amministrazione digitale
        codice_amministrazione_digitale1(0) = "Art. 1 - Definizioni"
        codice_amministrazione_digitale1(1) = "Art. 5bis - Comunicazioni tra imprese e amministrazioni pubbliche (1)"

        ' Setting Source starts navigation in each WebView2 control. Loading is asynchronous, so
        ' Load returns before the pages appear.
        WebView21.Source = New Uri("https://www.studio-legale.example")
        WebView22.Source = New Uri("https://www.facebook.com")
        WebView23.Source = New Uri("https://www.instagram.com")
        WebView24.Source = New Uri("https://www.tiktok.com")
        WebView25.Source = New Uri("https://it.linkedin.com")
        WebView26.Source = New Uri("https://www.youtube.com")
        WebView27.Source = New Uri("https://twitter.com")
        WebView28.Source = New Uri("https://web.whatsapp.com")

    End Sub

    ''' <summary>
    ''' Fills ListView1 with the files of the folder picked in ListBox3 and records that folder in
    ''' directory_lista1 for ListView1_SelectedIndexChanged. Only files that match the picture, PDF
    ''' or document tests below are listed; all other files are skipped.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Clearing first removes the previous folder's items. A fresh ImageList is built below, so
        ' icons from the previous folder are not kept.
        ListView1.Items.Clear()
        ListView1.View = View.SmallIcon
        ' This value is later combined with each item's file name to open the file, so it must be
        ' the full folder path shown in ListBox3.
        directory_lista1 = ListBox3.SelectedItem.ToString
        Dim smallImages As New ImageList
        ' Icons are shown at 30 by 30 pixels, and each picture is scaled to that size inside the
        ' list.
        smallImages.ImageSize = New Point(30, 30)
        Dim myListItemList As New List(Of ListViewItem)
        ' GetFiles returns only the files directly in this folder, not those in its subfolders.
        For Each myFile As String In Directory.GetFiles(ListBox3.SelectedItem.ToString)
            ' The extension checks ignore case, so FOTO.JPG is listed like foto.jpg.
            Dim nome_file As String = myFile.ToLower
            ' The tests look for the extension text anywhere in the lower-cased full path.
            ' Pictures are checked first, then PDFs, then documents, and a file goes to the first
            ' branch it matches.
            If nome_file.Contains(".png") Or nome_file.Contains(".jpeg") Or nome_file.Contains(".ico") Or nome_file.Contains(".jpg") Or nome_file.Contains(".gif") Then
                ' The thumbnail is a copy of the picture, so the file is closed once it is read.
                Using immagine As Image = Image.FromFile(myFile)
                    smallImages.Images.Add(New Bitmap(immagine))
                End Using
                ' ImageIndex is Count - 1, the image just added, so each item points at its own
                ' icon. For example, the third image added gets index 2.
                myListItemList.Add(New ListViewItem(Path.GetFileName(myFile)) With {.ImageIndex = smallImages.Images.Count - 1})
            ElseIf nome_file.Contains(".pdf") Then
                ' PDFs and documents use fixed icons from ImageList1, at positions 0 and 1, so
                ' ImageList1 must hold at least two images. The icon is copied into the new list
                ' once per file, which keeps the one-image-per-item indexing.
                smallImages.Images.Add(ImageList1.Images(0))
                myListItemList.Add(New ListViewItem(Path.GetFileName(myFile)) With {.ImageIndex = smallImages.Images.Count - 1})
            ElseIf nome_file.Contains(".doc") Or nome_file.Contains(".docx") Then
                smallImages.Images.Add(ImageList1.Images(1))
                myListItemList.Add(New ListViewItem(Path.GetFileName(myFile)) With {.ImageIndex = smallImages.Images.Count - 1})
            End If
        Next
        ' The image list is attached before the items are added, so their ImageIndex values point
        ' into it. Adding every item in one AddRange call fills the view in a single update.
        ListView1.SmallImageList = smallImages
        ListView1.Items.AddRange(myListItemList.ToArray)
    End Sub

End Class
