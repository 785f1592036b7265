Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an OK result changes anything; cancelling the dialog leaves the list and the saved
        ' folders untouched.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Paths are not checked against the list, so picking the same folder twice adds it
            ' twice.
            ListBox3.Items.Add(FolderBrowserDialog1.SelectedPath)
            ' Saving runs after the add, so it happens only when a folder was actually chosen.
            memorizza_directory()
        End If

    End Sub

    ''' <summary>
    ''' Stores ListBox3's folders into the lists of the case chosen in ComboBox1.
    ''' </summary>
    Public Sub memorizza_directory()
        If ComboBox1.SelectedIndex = 0 Then
            memorizza(ListBox3, lista_directory)
        ElseIf ComboBox1.SelectedIndex = 1 Then
            memorizza(ListBox3, lista_directory1)
        End If
    End Sub

    ''' <summary>
    ''' Copies the items of elenco into lista, resized when they do not fit; the slots after them
    ''' are emptied.
    ''' </summary>
    Private Sub memorizza(elenco As ListBox, ByRef lista As String())
        If elenco.Items.Count > lista.Length Then
            ReDim lista(elenco.Items.Count - 1)
        End If
        For a = 0 To lista.Length - 1
            lista(a) = If(a < elenco.Items.Count, elenco.GetItemText(elenco.Items(a)), Nothing)
        Next
    End Sub

    ''' <summary>
    ''' Refills elenco with the stored entries of lista, empty slots skipped.
    ''' </summary>
    Private Sub mostra(lista As String(), elenco As ListBox)
        elenco.Items.Clear()
        For Each voce As String In lista
            If voce <> "" Then
                elenco.Items.Add(voce)
            End If
        Next
    End Sub
End Class
'https://docs.microsoft.com/en-us/microsoft-edge/webview2/reference/winforms/microsoft-web-webview2-winforms-webview2
'https://docs.microsoft.com/en-us/microsoft-edge/webview2/how-to/wpf'
