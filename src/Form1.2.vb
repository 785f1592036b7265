Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports Microsoft.Web.WebView2.WinForms
Imports System.Net.NetworkInformation
Imports Microsoft.Web.WebView2.Core

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an OK result changes anything; cancelling the dialog leaves the list and the saved
        ' folders untouched.
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Paths are not checked against the list, so picking the same folder twice adds it
            ' twice.
            ListBox3.Items.Add(FolderBrowserDialog1.SelectedPath.ToString())
            ' Saving runs after the add, so it happens only when a folder was actually chosen.
            memorizza_directory()
        End If

    End Sub
End Class
'https://docs.microsoft.com/en-us/microsoft-edge/webview2/reference/winforms/microsoft-web-webview2-winforms-webview2
'https://docs.microsoft.com/en-us/microsoft-edge/webview2/how-to/wpf'
