Imports System.Reflection

''' <summary>
''' What the tests share: the message boxes and dialogs a click opens, accepted from a timer, and
''' the PDFs that the stand-in printer (cups-pdf) writes to ~/PDF.
''' </summary>
Friend Module Testhilfen

    ''' <summary>
    ''' Runs the action with a timer that accepts each message box and dialog of the framework it
    ''' opens: a message box with Yes (an OK box ignores the answer), a dialog (print, page setup)
    ''' with OK. Returns the texts of the message boxes and the type names of the dialogs. While none
    ''' of them is open and a modal form of the program is, the next of vSchritte runs on that form.
    ''' </summary>
    Friend Function Meldungen(ByVal vAktion As Action, ByVal ParamArray vSchritte() As Action) As List(Of String)
        Dim vTexte As New List(Of String)
        Dim vRest As New Queue(Of Action)(vSchritte)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                Dim vOffen As List(Of Form) = Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                Dim vFremd As List(Of Form) = vOffen.Where(Function(x) x.GetType().Assembly IsNot GetType(Form1).Assembly).ToList()
                For Each f As Form In vFremd
                    Dim vFeld As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    If vFeld Is Nothing Then
                        vTexte.Add(f.GetType().Name)
                        f.DialogResult = DialogResult.OK
                    Else
                        vTexte.Add(CStr(vFeld.GetValue(f)))
                        f.DialogResult = DialogResult.Yes
                    End If
                Next
                If vFremd.Count = 0 AndAlso vOffen.Count > 0 AndAlso vRest.Count > 0 Then
                    Dim vSchritt As Action = vRest.Dequeue()
                    vOffen(0).BeginInvoke(New MethodInvoker(Sub() vSchritt()))
                End If
            End Sub
        t.Start()
        Try
            vAktion()
        Finally
            t.Dispose()
        End Try
        Return vTexte
    End Function

    Friend Function Meldungen(ByVal vKnopf As Button) As List(Of String)
        Return Meldungen(Sub() vKnopf.PerformClick())
    End Function

    Private ReadOnly PdfOrdner As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")

    ''' <summary>The PDFs printed so far, to tell the next one from them.</summary>
    Friend Function PdfDateien() As String()
        Return IO.Directory.GetFiles(PdfOrdner, "*.pdf")
    End Function

    ''' <summary>
    ''' The text (pdftotext -layout) of the first PDF that is not in vVorher, once cups-pdf has
    ''' finished writing it; Nothing when none comes within 30 s.
    ''' </summary>
    Friend Function PdfText(ByVal vVorher As String()) As String
        Dim vGroesse As Long = -1
        Dim vEnde As Date = Now.AddSeconds(30)
        Do While Now < vEnde
            Threading.Thread.Sleep(300)
            Dim vDatei As String = PdfDateien().Except(vVorher).FirstOrDefault()
            If vDatei IsNot Nothing Then
                Dim vNeu As Long = New IO.FileInfo(vDatei).Length
                If vNeu > 0 And vNeu = vGroesse Then
                    Dim p As New Process With {.StartInfo = New ProcessStartInfo("pdftotext", "-layout """ & vDatei & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}}
                    p.Start()
                    Dim vText As String = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    Return vText
                End If
                vGroesse = vNeu
            End If
        Loop
        Return Nothing
    End Function
End Module
