' Runs the main form: on load it reads random-access record files into shared arrays, fills a
' 5-by-10 grid of labels from the timetable records, and shows a message for each Arbeit.dll or
' Test.dll record whose day, month and year fields give a date within the next seven days. The
' fields y and ty are scratch buffers that first receive a row index and are then overwritten by
' the subject-name lookups. Clicking a label turns its subject name into a number, writes it to
' merksache.abc, disables this form and opens Form3. An empty Kontrolle file acts as a flag that
' Timer1 polls; when the file disappears, the form reads merksache.abc back, calls vergleich and
' re-enables itself.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    Sub Prüfung()
        Dim FN As Short = FreeFile()
        FileOpen(FN, "Arbeit.dll", OpenMode.Random)
        Dim Z As Short = 0
        Dim Datum As Date
        ' Reads record numbers 1 to 14 into nächste(0) to nächste(13); FileGet record numbers are
        ' 1-based, hence Z + 1.
        Do
            FileGet(FN, nächste(Z), Z + 1)
            Z = Z + 1
        Loop Until Z = 14
        FileClose(FN)
        Z = 0
        Do
            ' A record is checked only when all three date parts are filled; And does not
            ' short-circuit, so all three fields are read on every pass.
            If nächste(Z).Termin1 <> "" And nächste(Z).termin3 <> "" And nächste(Z).termin2 <> "" Then
                ' Joins the parts as Termin1.termin2.termin3 and converts the text implicitly to
                ' Date, so the parsed order of day and month follows the current culture.
                Datum = nächste(Z).Termin1 & "." & nächste(Z).termin2 & "." & nächste(Z).termin3 'zu Datum parsen. 
                ' y receives the row index as text; umwandlung replaces it with a subject name for
                ' 1 to 13, while row 0 finds no match, so its message shows "0".
                y = Z
                umwandlung(y) 'Zahl in Fach
                ' Datum carries no time part, so both ends are inclusive: a date exactly seven
                ' days ahead is still reported, yesterday's is not.
                If Datum >= Now.Date And Datum <= Now.Date.AddDays(7) Then
                    MsgBox(Datum & "-Arbeit in " & y)
                End If
            End If
            Z = Z + 1
        Loop Until Z = 14
        ' Clears the shared buffer so the last subject name does not stay in y.
        y = ""
    End Sub

    ''' <summary>
    ''' Same scan as Prüfung, but over Test.dll, nächsteT and the ty buffer, with umwandlungT
    ''' supplying the names.
    ''' </summary>
    Sub TPrüfung()
        Dim FN As Short = FreeFile()
        FileOpen(FN, "Test.dll", OpenMode.Random)
        Dim Z As Short = 0
        Dim Datum As Date
        Do
            FileGet(FN, nächsteT(Z), Z + 1)
            Z = Z + 1
        Loop Until Z = 14
        FileClose(FN)
        Z = 0
        Do
            If nächsteT(Z).Termin1 <> "" And nächsteT(Z).termin3 <> "" And nächsteT(Z).termin2 <> "" Then
                Datum = nächsteT(Z).Termin1 & "." & nächsteT(Z).termin2 & "." & nächsteT(Z).termin3 'zu Datum parsen. 
                ty = Z
                umwandlungT(ty) 'Zahl in Fach
                If Datum >= Now.Date And Datum <= Now.Date.AddDays(7) Then
                    MsgBox(Datum & "-Test in " & ty)
                End If
            End If
            Z = Z + 1
        Loop Until Z = 14
        ty = ""
    End Sub
    ''' <summary>
    ''' Maps the codes "1" to "13" to subject names in y; the checks are independent Ifs, so any
    ''' other text, such as "0" or "14", leaves y unchanged.
    ''' </summary>
    Sub umwandlung(ByVal dings As String)
        If dings = "" Then
            y = ""
        End If
        If dings = "1" Then
            y = "Englisch"
        End If
        If dings = "2" Then
            y = "Deutsch"
        End If
        If dings = "3" Then
            y = "Latein"
        End If
        If dings = "4" Then
            y = "Kunst"
        End If
        If dings = "5" Then
            y = "Religion"
        End If
        If dings = "6" Then
            y = "Geschichte"
        End If
        If dings = "7" Then
            y = "PW"
        End If
        If dings = "8" Then
            y = "Mathe"
        End If
        If dings = "9" Then
            y = "Bio"
        End If
        If dings = "10" Then
            y = "Chemie"
        End If
        If dings = "11" Then
            y = "Physik"
        End If
        If dings = "12" Then
            y = "Info"
        End If
        If dings = "13" Then
            y = "Sport"
        End If
    End Sub

    ''' <summary>
    ''' Same table as umwandlung, but written to ty instead of y.
    ''' </summary>
    Sub umwandlungT(ByVal dings As String)

        If dings = "" Then
            ty = ""
        End If
        If dings = "1" Then
            ty = "Englisch"
        End If
        If dings = "2" Then
            ty = "Deutsch"
        End If
        If dings = "3" Then
            ty = "Latein"
        End If
        If dings = "4" Then
            ty = "Kunst"
        End If
        If dings = "5" Then
            ty = "Religion"
        End If
        If dings = "6" Then
            ty = "Geschichte"
        End If
        If dings = "7" Then
            ty = "PW"
        End If
        If dings = "8" Then
            ty = "Mathe"
        End If
        If dings = "9" Then
            ty = "Bio"
        End If
        If dings = "10" Then
            ty = "Chemie"
        End If
        If dings = "11" Then
            ty = "Physik"
        End If
        If dings = "12" Then
            ty = "Info"
        End If
        If dings = "13" Then
            ty = "Sport"
        End If
    End Sub
    Private Sub MenuItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Dim fn2 As New Form2
        fn2.Show()
    End Sub

    ''' <summary>
    ''' Loads each data file only if it exists, in a fixed order, then runs both date checks.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists("Stundenplan.dll") Then
            Dim FN As Short = FreeFile()

            FileOpen(FN, "Stundenplan.dll", OpenMode.Random)

            Dim Z As Short = 0

            Do
                ' Stundenplan.dll holds five records, one per label row, read into Abruf(0) to
                ' Abruf(4).
                FileGet(FN, Abruf(Z), Z + 1)
                Z = Z + 1
            Loop Until Z = 5
            FileClose(FN)
            laden()
        End If
        If System.IO.File.Exists("merksache.abc") Then
            Dim FN As Short = FreeFile()
            FileOpen(FN, "merksache.abc", OpenMode.Input)
            ' Only the first line of merksache.abc is kept in abc.
            abc = LineInput(FN)
            FileClose(FN)
        End If
        If System.IO.File.Exists("NotHaus.dll") Then
            Dim FN As Short = FreeFile()
            FileOpen(FN, "NotHaus.dll", OpenMode.Random)

            ' FileGet without a record number reads the next record, here the first one, into HN;
            ' vergleich runs after each of the three single-record loads.
            FileGet(FN, HN)
            FileClose(FN)
            vergleich()
        End If
        If System.IO.File.Exists("Arbeit.dll") Then
            Dim FN As Short = FreeFile()
            FileOpen(FN, "Arbeit.dll", OpenMode.Random)
            Dim Z As Short = 0
            Do
                ' Reads only 13 records here; Prüfung below reopens Arbeit.dll and reads all 14,
                ' so nächste(13) is filled there.
                FileGet(FN, nächste(Z), Z + 1)
                Z = Z + 1
            Loop Until Z = 13
            FileClose(FN)

        End If
        If System.IO.File.Exists("NotArb.dll") Then
            Dim FN As Short = FreeFile()
            FileOpen(FN, "NotArb.dll", OpenMode.Random)
            FileGet(FN, arb)
            FileClose(FN)
            vergleich()
        End If
        If System.IO.File.Exists("Test.dll") Then
            Dim FN As Short = FreeFile()

            FileOpen(FN, "Test.dll", OpenMode.Random)

            Dim Z As Short = 0
            Do
                FileGet(FN, nächsteT(Z), Z + 1)
                Z = Z + 1
            Loop Until Z = 13
            FileClose(FN)

        End If
        If System.IO.File.Exists("Nottest.dll") Then
            Dim FN As Short = FreeFile()

            FileOpen(FN, "Nottest.dll", OpenMode.Random)
            FileGet(FN, Tarb)
            FileClose(FN)
            vergleich()
        End If
        ' These two run whether or not Arbeit.dll and Test.dll were found above.
        Prüfung()
        TPrüfung()
    End Sub
    ''' <summary>
    ''' Copies the five timetable records onto 50 labels: record r and field position k (a is 1
    ''' through j is 10) go to label number r*10 + k, so Abruf(2).c goes to lb23.
    ''' </summary>
    Sub laden()
        Lb1.Text = Abruf(0).a
        lb2.Text = Abruf(0).b
        lb3.Text = Abruf(0).c
        lb4.Text = Abruf(0).d
        lb5.Text = Abruf(0).e
        lb6.Text = Abruf(0).f
        lb7.Text = Abruf(0).g
        lb8.Text = Abruf(0).h
        lb9.Text = Abruf(0).i
        lb10.Text = Abruf(0).j
        lb11.Text = Abruf(1).a
        lb12.Text = Abruf(1).b
        lb13.Text = Abruf(1).c
        lb14.Text = Abruf(1).d
        lb15.Text = Abruf(1).e
        lb16.Text = Abruf(1).f
        lb17.Text = Abruf(1).g
        lb18.Text = Abruf(1).h
        lb19.Text = Abruf(1).i
        lb20.Text = Abruf(1).j
        lb21.Text = Abruf(2).a
        lb22.Text = Abruf(2).b
        lb23.Text = Abruf(2).c
        lb24.Text = Abruf(2).d
        lb25.Text = Abruf(2).e
        lb26.Text = Abruf(2).f
        lb27.Text = Abruf(2).g
        lb28.Text = Abruf(2).h
        lb29.Text = Abruf(2).i
        lb30.Text = Abruf(2).j
        lb31.Text = Abruf(3).a
        lb32.Text = Abruf(3).b
        lb33.Text = Abruf(3).c
        lb34.Text = Abruf(3).d
        lb35.Text = Abruf(3).e
        lb36.Text = Abruf(3).f
        lb37.Text = Abruf(3).g
        lb38.Text = Abruf(3).h
        lb39.Text = Abruf(3).i
        lb40.Text = Abruf(3).j
        lb41.Text = Abruf(4).a
        lb42.Text = Abruf(4).b
        lb43.Text = Abruf(4).c
        lb44.Text = Abruf(4).d
        lb45.Text = Abruf(4).e
        lb46.Text = Abruf(4).f
        lb47.Text = Abruf(4).g
        lb48.Text = Abruf(4).h
        lb49.Text = Abruf(4).i
        lb50.Text = Abruf(4).j
    End Sub
    ''' <summary>
    ''' Rereads Stundenplan.dll and redraws the labels the same way Form1_Load does.
    ''' </summary>
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If System.IO.File.Exists("Stundenplan.dll") Then
            Dim FN As Short = FreeFile()

            FileOpen(FN, "Stundenplan.dll", OpenMode.Random)

            Dim Z As Short = 0
            Do
                FileGet(FN, Abruf(Z), Z + 1)
                Z = Z + 1
            Loop Until Z = 5
            FileClose(FN)
            laden()
        End If
    End Sub

    ''' <summary>
    ''' Toggles between a faded form at 20 percent opacity and full opacity, and switches the menu
    ''' caption along with it.
    ''' </summary>
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        If versteckt = False Then
            versteckt = True
            Me.Opacity = 0.2
            MenuItem2.Text = "erscheinen"
        ElseIf versteckt = True Then
            versteckt = False
            Me.Opacity = 1
            MenuItem2.Text = "verstecken"
        End If
    End Sub

    Private Sub Lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lb1.Click
        weniger(Lb1)
    End Sub
    ''' <summary>
    ''' ort is late-bound, so any object with a Text property works; entscheidung turns its text
    ''' into Fach, and 0 marks an empty slot.
    ''' </summary>
    Sub weniger(ByVal ort)
        Dim FN1 As Short
        entscheidung(ort)
        If Fach = 0 Then
            MsgBox("FREI!!! ^^ ")
        Else
            Timer3.Start()
            Dim f As New Form3
            FN1 = FreeFile()
            ' Output mode overwrites merksache.abc so it holds only the chosen subject number.
            FileOpen(FN1, "merksache.abc", OpenMode.Output)

            Print(FN1, Fach)
            FileClose(FN1)
            ' The form stays disabled until Timer1 sees Kontrolle disappear.
            Me.Enabled = False
            f.Show()
            FN1 = FreeFile()
            ' Creating the empty Kontrolle file sets the flag that Timer1_Tick polls; it exists
            ' before Timer1 starts, so the first tick cannot find it missing.
            FileOpen(FN1, "Kontrolle", OpenMode.Output)

            FileClose(FN1)
            Timer1.Start()
        End If
    End Sub
    ''' <summary>
    ''' Reverse of the subject table; text that matches none of the names leaves Fach at its
    ''' previous value.
    ''' </summary>
    Sub entscheidung(ByVal Ort)
        If Ort.text = "Englisch" Then
            Fach = 1
        ElseIf Ort.text = "Deutsch" Then
            Fach = 2
        ElseIf Ort.text = "Latein" Then
            Fach = 3
        ElseIf Ort.text = "Kunst" Then
            Fach = 4
        ElseIf Ort.text = "Religion" Then
            Fach = 5
        ElseIf Ort.text = "Geschichte" Then
            Fach = 6
        ElseIf Ort.text = "PW" Then
            Fach = 7
        ElseIf Ort.text = "Mathe" Then
            Fach = 8
        ElseIf Ort.text = "Biologie" Then
            Fach = 9
        ElseIf Ort.text = "Chemie" Then
            Fach = 10
        ElseIf Ort.text = "Physik" Then
            Fach = 11
        ElseIf Ort.text = "Info" Then
            Fach = 12
        ElseIf Ort.text = "Sport" Then
            Fach = 13
        ElseIf Ort.text = "" Then
            Fach = 0
        End If
    End Sub


    ''' <summary>
    ''' Polls on each tick: while Kontrolle exists nothing happens; once it is gone the timer stops,
    ''' so the reload below runs only once per click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If System.IO.File.Exists("Kontrolle") Then
        Else
            Timer1.Stop()
            Dim FN As Short = FreeFile()
            FileOpen(FN, "merksache.abc", OpenMode.Input)
            ' Reads merksache.abc back into abc before vergleich, so vergleich sees the file's
            ' current first line.
            abc = LineInput(FN)
            FileClose(FN)
            vergleich()
            Me.Enabled = True
            Me.BringToFront()
        End If
    End Sub

End Class
