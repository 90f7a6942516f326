''' <summary>
''' The jobs of the main window: start, Aktualisieren, Verstecken, Nächste? and the delete-all
''' commands.
''' </summary>
Public Class HauptfensterTests
    <Fact>
    Public Sub Start_ShowsTimetable_ColoursHomework_AndAnnouncesExam()
        NeuerOrdner()
        StundenplanSpeichern()
        ' A single flag record without a number, with mathe set, colours every Mathe cell
        ' IndianRed at start.
        Speichern("NotHaus.dll", {New Fächer With {.mathe = True}}, True)
        Dim arbeiten(13) As Termin
        ' Record slot 8 belongs to Mathe, as the announcement "Arbeit in Mathe" shows.
        arbeiten(8) = TerminIn(3, "Brüche")
        Speichern("Arbeit.dll", arbeiten)
        Dim texte As List(Of String) = Nothing

        Dim haupt = Starten(texte)

        Assert.Equal({"Mathe", "", "Mathe", "Deutsch"}, {haupt.Lb1.Text, haupt.lb2.Text, haupt.lb32.Text, haupt.lb43.Text})
        Assert.Equal(Color.IndianRed, haupt.Lb1.BackColor)
        Assert.Equal(Color.IndianRed, haupt.lb32.BackColor)
        Assert.Equal(Color.Bisque, haupt.lb43.BackColor)
        Assert.Equal({Now.Date.AddDays(3) & "-Arbeit in Mathe"}, texte)
    End Sub

    <Fact>
    Public Sub Aktualisieren_ShowsTimetableChangedOnDisk_AndDropsMarksWhoseFlagFileIsGone()
        NeuerOrdner()
        StundenplanSpeichern()
        Speichern("NotHaus.dll", {New Fächer With {.mathe = True}}, True)
        Dim haupt = Starten()
        ' Only tage(2).j is filled; lb30 shows it, and every Mathe cell turns empty after the
        ' reload.
        Dim tage(4) As Tag
        tage(2).j = "Englisch"
        Speichern("Stundenplan.dll", tage)
        ' With NotHaus.dll gone, Aktualisieren puts Lb1 back to Bisque.
        File.Delete("NotHaus.dll")

        haupt.MenuItem4.PerformClick()

        Assert.Equal({"", "", "Englisch"}, {haupt.Lb1.Text, haupt.lb32.Text, haupt.lb30.Text})
        Assert.Equal(Color.Bisque, haupt.Lb1.BackColor)
    End Sub

    <Fact>
    Public Sub Verstecken_FadesTheWindow_AndTheSecondClickBringsItBack()
        NeuerOrdner()
        Dim haupt = Starten()

        haupt.MenuItem2.PerformClick()
        ' Verstecken drops Opacity to 0.2 and renames the item "erscheinen" so the next click
        ' undoes it.
        Assert.Equal(0.2, haupt.Opacity)
        Assert.Equal("erscheinen", haupt.MenuItem2.Text)
        haupt.MenuItem2.PerformClick()
        Assert.Equal(1.0, haupt.Opacity)
        Assert.Equal("verstecken", haupt.MenuItem2.Text)
    End Sub

    <Fact>
    Public Sub Naechste_AnnouncesExamsAndTestsFromTodayToSevenDaysAhead()
        NeuerOrdner()
        Dim arbeiten(13), tests(13) As Termin
        ' Slot 1 is Englisch, slot 2 Deutsch and slot 8 Mathe; dates at 0 and 7 days are
        ' announced, those at 8 days are not.
        arbeiten(1) = TerminIn(0, "") : arbeiten(2) = TerminIn(8, "") : arbeiten(8) = TerminIn(7, "")
        tests(1) = TerminIn(8, "") : tests(2) = TerminIn(7, "") : tests(8) = TerminIn(0, "")
        Speichern("Arbeit.dll", arbeiten)
        Speichern("Test.dll", tests)
        Dim haupt = Starten()

        Dim texte = Meldungen(Sub() haupt.MenuItem7.PerformClick())

        Dim heute = Now.Date, woche = Now.Date.AddDays(7)
        ' Exams come before tests, each in slot order, whatever the date.
        Assert.Equal({heute & "-Arbeit in Englisch", woche & "-Arbeit in Mathe", woche & "-Test in Deutsch", heute & "-Test in Mathe"}, texte)
    End Sub

    ''' <summary>
    ''' Mathe has homework, an exam and a test; each command takes only its own mark away.
    ''' </summary>
    <Theory>
    <InlineData("Alle löschen", "Hausaufgaben.dll", "NotHaus.dll", "Bisque Green FixedSingle")>
    <InlineData("alle löschen (Arbeiten)", "Arbeit.dll", "NotArb.dll", "IndianRed Black FixedSingle")>
    <InlineData("alle löschen (Tests)", "Test.dll", "Nottest.dll", "IndianRed Green Fixed3D")>
    Public Sub DeleteAll_RemovesBothFiles_AndAktualisierenDropsItsMarks(ByVal menu As String, ByVal datei As String, ByVal flagDatei As String, ByVal marken As String)
        NeuerOrdner()
        StundenplanSpeichern()
        ' All three flag files mark Mathe, so lb32 starts IndianRed (homework), green text (exam)
        ' and a single border (test).
        For Each flags In {"NotHaus.dll", "NotArb.dll", "Nottest.dll"}
            Speichern(flags, {New Fächer With {.mathe = True}}, True)
        Next
        Speichern("Hausaufgaben.dll", {New Aufgaben With {.Nr_1 = "nichts", .Nr_2 = "nichts", .Nr_3 = "nichts", .Nr_4 = "nichts", .Nr_5 = "nichts"}})
        Dim haupt = Starten()
        Dim Stand As Func(Of String) = Function() haupt.lb32.BackColor.Name & " " & haupt.lb32.ForeColor.Name & " " & haupt.lb32.BorderStyle.ToString()
        Assert.Equal("IndianRed Green FixedSingle", Stand())

        ' The command is looked up by its text in every submenu; Single fails unless exactly one
        ' item matches.
        haupt.Menu.MenuItems.Cast(Of MenuItem)().SelectMany(Function(m) m.MenuItems.Cast(Of MenuItem)()).Single(Function(m) m.Text = menu).PerformClick()
        haupt.MenuItem4.PerformClick()

        Assert.False(File.Exists(datei) Or File.Exists(flagDatei))
        ' Only the deleted kind's mark goes: Bisque back colour, black text or a Fixed3D border.
        Assert.Equal(marken, Stand())
    End Sub
End Class
