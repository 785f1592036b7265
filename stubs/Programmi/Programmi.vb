' Stand-in for the desktop programs that Social Manager starts: Microsoft Word, Excel, PowerPoint,
' Adobe Acrobat and the Windows Explorer, which can't be had here. Copied under the name the
' program launches (winword.exe, excel.exe, powerpnt.exe, Acrobat.exe, explorer.exe), it reports
' which program it stands for and the file or folder it was given, on its output and, when the
' variable PROGRAMMI_REGISTRO names a file, in that file too. It fails when the path doesn't exist.
Module Programmi
    Function Main(argomenti As String()) As Integer
        Dim nome As String = Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location).ToLowerInvariant()
        Dim programma As String
        Select Case nome
            Case "winword" : programma = "Microsoft Word"
            Case "excel" : programma = "Microsoft Excel"
            Case "powerpnt" : programma = "Microsoft PowerPoint"
            Case "acrobat" : programma = "Adobe Acrobat"
            Case "explorer" : programma = "Esplora risorse"
            Case Else : programma = nome
        End Select
        Dim percorso As String = String.Join(" ", argomenti).Replace("\", "/")
        Dim trovato As Boolean = File.Exists(percorso) OrElse Directory.Exists(percorso)
        Dim riga As String = programma & If(trovato, ": ", ": percorso non trovato: ") & percorso
        Console.WriteLine(riga)
        Dim registro As String = Environment.GetEnvironmentVariable("PROGRAMMI_REGISTRO")
        If Not String.IsNullOrEmpty(registro) Then
            File.AppendAllText(registro, riga & Environment.NewLine)
        End If
        Return If(trovato, 0, 1)
    End Function
End Module
