<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a thread of the program's own for each test, the answer to the modal
''' windows it opens, a double-click, and the report of the programs' stand-in.
''' </summary>
Module Aiuti
    ''' <summary>
    ''' Runs prova on a new thread, so that it gets new default forms (My.Forms keeps them per
    ''' thread), then disposes every form left open.
    ''' </summary>
    Sub Esegui(prova As Action)
        Dim errore As Exception = Nothing
        Dim filo As New Threading.Thread(
            Sub()
                Try
                    prova()
                Catch ex As Exception
                    errore = ex
                Finally
                    For Each finestra As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        finestra.Dispose()
                    Next
                End Try
            End Sub)
        filo.SetApartmentState(Threading.ApartmentState.STA)
        filo.Start()
        filo.Join()
        If errore IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(errore).Throw()
    End Sub

    ''' <summary>Form1 as the program shows it: the default instance, loaded and on screen.</summary>
    Function Principale() As Global.socialmanager.Form1
        Dim finestra = Global.socialmanager.My.MyProject.Forms.Form1
        finestra.Show()
        Application.DoEvents()
        Return finestra
    End Function

    ''' <summary>
    ''' Runs azione and answers with risposta the modal window it opens (a message box or a
    ''' dialog), or lets compila fill and close it. Returns the message's text, Nothing when no
    ''' message opened.
    ''' </summary>
    Function Rispondi(azione As Action, Optional risposta As DialogResult = DialogResult.OK, Optional compila As Action(Of Form) = Nothing) As String
        Dim testo As String = Nothing
        Dim orologio As New Timer With {.Interval = 100}
        AddHandler orologio.Tick,
            Sub()
                Dim modale = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                If modale Is Nothing Then Return
                orologio.Stop()
                Dim campo = modale.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                If campo IsNot Nothing Then testo = campo.GetValue(modale)
                If compila Is Nothing Then modale.DialogResult = risposta Else compila(modale)
            End Sub
        orologio.Start()
        azione()
        orologio.Dispose()
        Return testo
    End Function

    ''' <summary>A double-click of the mouse on controllo.</summary>
    Sub DoppioClic(controllo As Control)
        Dim tipo = GetType(Control)
        tipo.GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controllo, {EventArgs.Empty})
        tipo.GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(controllo, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
    End Sub

    ''' <summary>Selects the item of elenco whose text is testo, as a click on it does.</summary>
    Sub Scegli(elenco As ListView, testo As String)
        Dim voce = elenco.Items.Cast(Of ListViewItem)().First(Function(v) v.Text = testo)
        voce.Focused = True
        voce.Selected = True
        Application.DoEvents()
    End Sub

    ''' <summary>A new empty folder.</summary>
    Function NuovaCartella() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    ''' <summary>A new log file for the report of the programs' stand-in.</summary>
    Function NuovoRegistro() As String
        Dim registro = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("PROGRAMMI_REGISTRO", registro)
        Return registro
    End Function

    ''' <summary>
    ''' Runs azione and returns the line that the programs' stand-in adds to registro for it,
    ''' waited for up to twenty seconds (Nothing when none came).
    ''' </summary>
    Function Aperto(registro As String, azione As Action) As String
        Dim prima = File.ReadAllLines(registro).Length
        azione()
        Dim limite = Date.Now.AddSeconds(20)
        Do
            Dim lette = File.ReadAllLines(registro)
            If lette.Length > prima Then Return lette(prima)
            Threading.Thread.Sleep(100)
        Loop While Date.Now < limite
        Return Nothing
    End Function
End Module
