' Keeps a list of chosen Word files in ListView2, with their full paths held by index in the
' form-level arrays list, list1 and list2. Button2 adds a file to the view and stores its path at
' the new item's index: always in list, and in list1 or list2 depending on ComboBox1. The
' context-menu actions look paths up in list by the focused or selected item's index, so the
' arrays must stay aligned with ListView2's items.
Imports System.ComponentModel
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ListView2.View = View.LargeIcon
        OpenFileDialog1.Title = "Legal Platform"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Word|*.doc;*.docx"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            If OpenFileDialog1.FileName.Contains(".doc") Or OpenFileDialog1.FileName.Contains(".docx") Then
                ' A new one-image ImageList is built on each add and replaces SmallImageList, so
                ' the image count is 1 and ImageIndex is always 0.
                Dim smallImages As New ImageList With {
                    .ImageSize = New Point(20, 20)
                }
                smallImages.Images.Add(ImageList1.Images.Item(1))
                ListView2.SmallImageList = smallImages
                ListView2.Items.Add(New ListViewItem(Path.GetFileName(OpenFileDialog1.FileName)) With {
                    .ImageIndex = smallImages.Images.Count - 1
                })
                ' ReDim gives an upper bound of Count, one slot past the new item. For a third
                ' file, Count is 3, the bounds become 0..3, and the path goes at index 2. list1
                ' and list2 also grow to Count, so slots belonging to the other category stay
                ' Nothing.
                ReDim Preserve list(ListView2.Items.Count)
                list(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                If ComboBox1.SelectedIndex = 0 Then
                    ReDim Preserve list1(ListView2.Items.Count)
                    list1(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    ReDim Preserve list2(ListView2.Items.Count)
                    list2(ListView2.Items.Count - 1) = OpenFileDialog1.FileName
                End If
            End If
        End If
    End Sub
    Private Sub InfoPercorsoFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoPercorsoFileToolStripMenuItem.Click
        MsgBox(list(ListView2.FocusedItem.Index), MsgBoxStyle.Information, "Legal Platform")
    End Sub

    Private Sub ApriPercorsoFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriPercorsoFileToolStripMenuItem.Click
        Dim folderPath As String = Path.GetDirectoryName(list(ListView2.FocusedItem.Index))
        ' The quotes keep a folder path that contains spaces as one explorer argument.
        Process.Start("explorer.exe", """" & folderPath & """")
    End Sub

    Private Sub RimuoviDallelencoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RimuoviDallelencoToolStripMenuItem.Click
        Dim risposta As MsgBoxResult = MsgBox("Sei sicuro di voler rimuovere dall'elenco " + ListView2.SelectedItems(0).Text + "?", MsgBoxStyle.YesNo, "Legal Platform")
        If risposta = MsgBoxResult.Yes Then
            If ListView2.SelectedItems.Count > 0 Then
                ' list, list1 and list2 follow ListView2's items: the paths after the removed one
                ' move up a slot. list1 and list2 may end before it, with nothing to move.
                Dim indice As Integer = ListView2.SelectedItems(0).Index
                For Each percorsi As String() In {list, list1, list2}
                    ' The arrays keep their length. With four slots and index 1 removed, the
                    ' values in slots 2 and 3 move to 1 and 2, and slot 3 keeps its old value.
                    If indice < percorsi.Length - 1 Then Array.Copy(percorsi, indice + 1, percorsi, indice, percorsi.Length - indice - 1)
                Next
                ListView2.Items.Remove(ListView2.SelectedItems(0))
            End If
        End If

    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' The path actions index the arrays through a selected item, so they are shown only when
        ' one exists.
        If ListView2.SelectedItems.Count > 0 Then
            ApriPercorsoFileToolStripMenuItem.Visible = True
            InfoPercorsoFileToolStripMenuItem.Visible = True
            RimuoviDallelencoToolStripMenuItem.Visible = True
        Else
            ApriPercorsoFileToolStripMenuItem.Visible = False
            InfoPercorsoFileToolStripMenuItem.Visible = False
            RimuoviDallelencoToolStripMenuItem.Visible = False

        End If
    End Sub


End Class
