Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh data folder, the program's own records on disk, and a message
''' loop that clicks, waits and closes message boxes as a user would.
''' </summary>
Module Hilfe
    ''' <summary>
    ''' Makes a new temporary folder the current one, where the program keeps its files, closes
    ''' the windows of earlier tests and clears the shared records.
    ''' </summary>
    Sub NeuerOrdner()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Dim ordner = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(ordner)
        Directory.SetCurrentDirectory(ordner)
        Array.Clear(Abruf, 0, Abruf.Length)
        Array.Clear(HA, 0, HA.Length)
        Array.Clear(nächste, 0, nächste.Length)
        Array.Clear(nächsteT, 0, nächsteT.Length)
        HN = New Fächer : arb = New Fächer : Tarb = New Fächer
    End Sub

    ''' <summary>
    ''' Writes the records to datei in Random mode, record i + 1 for element i, or one record
    ''' without a number when ohneNummer is set, as the flag files are written.
    ''' </summary>
    Sub Speichern(Of T As Structure)(ByVal datei As String, ByVal records() As T, Optional ByVal ohneNummer As Boolean = False)
        Dim nr = FreeFile()
        FileOpen(nr, datei, OpenMode.Random)
        For i = 0 To records.Length - 1
            If ohneNummer Then FilePut(nr, CType(records(i), ValueType)) Else FilePut(nr, CType(records(i), ValueType), i + 1)
        Next
        FileClose(nr)
    End Sub

    ''' <summary>
    ''' The timetable of the tests: Mathe on Montag 1 (lb1) and Donnerstag 2 (lb32), Deutsch on
    ''' Freitag 3 (lb43); every other lesson is free.
    ''' </summary>
    Sub StundenplanSpeichern()
        Dim tage(4) As Tag
        For d = 0 To 4
            tage(d) = New Tag With {.a = "", .b = "", .c = "", .d = "", .e = "", .f = "", .g = "", .h = "", .i = "", .j = ""}
        Next
        tage(0).a = "Mathe" : tage(3).b = "Mathe" : tage(4).c = "Deutsch"
        Speichern("Stundenplan.dll", tage)
    End Sub

    ''' <summary>
    ''' A date n days from today as Termin1 to termin3.
    ''' </summary>
    Function TerminIn(ByVal tage As Integer, ByVal thema As String) As Termin
        Dim tag = Now.Date.AddDays(tage)
        Return New Termin With {.Termin1 = CStr(tag.Day), .termin2 = CStr(tag.Month), .termin3 = CStr(tag.Year), .Thema = thema}
    End Function

    ''' <summary>
    ''' Pumps the message loop until bedingung holds, for at most five seconds.
    ''' </summary>
    Function Warten(ByVal bedingung As Func(Of Boolean)) As Boolean
        Dim ende = Now.AddSeconds(5)
        Do Until bedingung() OrElse Now > ende
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return bedingung()
    End Function

    ''' <summary>
    ''' Runs aktion and returns the text of every message box it opens, each closed like its OK
    ''' button.
    ''' </summary>
    Function Meldungen(ByVal aktion As Action) As List(Of String)
        Dim texte As New List(Of String)
        Dim uhr As New Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                     texte.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                     f.Close()
                                 Next
                             End Sub
        uhr.Start()
        Try
            aktion()
        Finally
            uhr.Dispose()
        End Try
        Return texte
    End Function

    ''' <summary>
    ''' Raises a control's Click event, as a mouse click on it does.
    ''' </summary>
    Sub Klicken(ByVal ziel As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ziel, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The newest open window of type T, or Nothing.
    ''' </summary>
    Function Fenster(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ''' <summary>
    ''' Starts the main window in the current folder as the program does and returns it with the
    ''' messages of its start.
    ''' </summary>
    Function Starten(Optional ByRef texte As List(Of String) = Nothing) As Form1
        Dim haupt As New Form1
        texte = Meldungen(Sub() haupt.Show())
        Return haupt
    End Function
End Module
