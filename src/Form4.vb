Public Class Form4
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        'Situazione Attuale CodiciAttuale= dim_lista=costante=numero delle Normative (attuali)
        'Construction of The Array 
        Dim dim_lista As Integer = 5


        ' The bound given is the upper index, so this array holds 6 slots; only Codici(0) to
        ' Codici(4) are used, one per regulation in checkbox order.
        Dim Codici As String() = New String(dim_lista) {}

        Dim c As Integer = 0
        Do While c < dim_lista
            ' Every regulation starts as to be added; a slot becomes "non inserire" once the main
            ' list already holds it, so ticking it again adds no duplicate.
            Codici(c) = "inserisci"
            c = c + 1
        Loop

        'Controllo se ci sono elementi dentro la listbox1
        If Form1.ListBox1.Items.Count > 0 Then
            Dim i As Integer = 0
            'se si scorro con il ciclo da 0 a numero di item -1 (la listbox1) se questi siano presenti 
            Do While (i < Form1.ListBox1.Items.Count)
                ' Selecting item i makes SelectedItem return it, which changes the main list's
                ' selection as a side effect.
                Form1.ListBox1.SetSelected(i, True)
                ' Matching is exact text, so these strings must stay identical to the added items.
                If Form1.ListBox1.GetItemText(Form1.ListBox1.SelectedItem) = "Codice Civile" Then
                    'Se sono presenti cambio è in "non inserire" il testo di codici(0)
                    Codici(0) = "non inserire"
                ElseIf Form1.ListBox1.GetItemText(Form1.ListBox1.SelectedItem) = "Codice Penale" Then
                    Codici(1) = "non inserire"
                ElseIf Form1.ListBox1.GetItemText(Form1.ListBox1.SelectedItem) = "Codice delle Comunicazioni Elettroniche" Then
                    Codici(2) = "non inserire"
                ElseIf Form1.ListBox1.GetItemText(Form1.ListBox1.SelectedItem) = "Codice dell'amministrazione digitale" Then
                    Codici(3) = "non inserire"
                ElseIf Form1.ListBox1.GetItemText(Form1.ListBox1.SelectedItem) = "Direttiva Aziendale" Then
                    Codici(4) = "non inserire"
                End If
                i = i + 1
            Loop
        End If

        ' The flags are all set before any add or remove, because those calls change the list
        ' being scanned.
        If CheckBox1.Checked Then
            If Codici(0) = "inserisci" Then
                Form1.ListBox1.Items.Add("Codice Civile")
            End If
        Else
            'Rimuovi il Codice Civile se sono stati rimossi i check
            Form1.ListBox1.Items.Remove("Codice Civile")
        End If

        If CheckBox2.Checked Then
            If Codici(1) = "inserisci" Then
                Form1.ListBox1.Items.Add("Codice Penale")
            End If
        Else
            'Rimuovi il Codice Penale se sono stati rimossi i check
            Form1.ListBox1.Items.Remove("Codice Penale")
        End If

        If CheckBox3.Checked Then
            If Codici(2) = "inserisci" Then
                Form1.ListBox1.Items.Add("Codice delle Comunicazioni Elettroniche")
            End If
        Else
            'Rimuovi il Codice delle Comunicazioni Elettroniche se sono stati rimossi i check
            Form1.ListBox1.Items.Remove("Codice delle Comunicazioni Elettroniche")
        End If

        If CheckBox4.Checked Then
            If Codici(3) = "inserisci" Then
                Form1.ListBox1.Items.Add("Codice dell'amministrazione digitale")
            End If
        Else
            'Rimuovi il Codice dell'amministrazione digitale se sono stati rimossi i check
            Form1.ListBox1.Items.Remove("Codice dell'amministrazione digitale")
        End If

        If CheckBox5.Checked Then
            If Codici(4) = "inserisci" Then
                Form1.ListBox1.Items.Add("Direttiva Aziendale")
            End If
        Else
            'Rimuovi la Direttiva Aziendale se sono stati rimossi i check
            Form1.ListBox1.Items.Remove("Direttiva Aziendale")
        End If

        ' Store the list only after every add and remove.
        Form1.memorizza_normative()

        Me.Close()

    End Sub
End Class
