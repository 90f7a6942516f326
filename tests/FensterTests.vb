''' <summary>
''' The jobs that run through the other windows: Form2 from the menu, Form3 from a cell, and Form4
''' and Form5 from Form3.
''' </summary>
Public Class FensterTests
    ''' <summary>
    ''' Stunden index i lands in label lb(i+1): Stunden(0) shows in Lb1, Stunden(31) in lb32 and
    ''' Stunden(49) in lb50, while lb2 and lb49 stay empty.
    ''' </summary>
    <Fact>
    Public Sub NeuerStundenplan_SavedInForm2_IsShownAfterAktualisieren()
        NeuerOrdner()
        Dim haupt = Starten()
        haupt.MenuItem3.PerformClick()
        Dim neu = Fenster(Of Form2)()
        neu.Stunden(0).SelectedItem = "Englisch"
        neu.Stunden(31).SelectedItem = "Mathe"
        neu.Stunden(49).SelectedItem = "Sport"

        ' Saving with Button1 disposes Form2, but the main window shows the new plan only after
        ' MenuItem4 (Aktualisieren) reloads it.
        neu.Button1.PerformClick()
        haupt.MenuItem4.PerformClick()

        Assert.Equal({"Englisch", "", "Mathe", "Sport", ""}, {haupt.Lb1.Text, haupt.lb2.Text, haupt.lb32.Text, haupt.lb50.Text, haupt.lb49.Text})
        Assert.True(neu.IsDisposed)
    End Sub

    <Fact>
    Public Sub Cell_OpensTheHomeworkOfItsSubject_AFreeCellOnlySaysSo()
        NeuerOrdner()
        StundenplanSpeichern()
        Dim haupt = Starten()

        ' A free cell only raises one message box, which Meldungen closes and records, and opens
        ' no Form3.
        Assert.Equal({"FREI!!! ^^ "}, Meldungen(Sub() Klicken(haupt.lb31)))
        Assert.Null(Fenster(Of Form3)())

        Klicken(haupt.lb43)
        Assert.NotNull(Fenster(Of Form3)())
        ' The main window stays disabled while Form3 is open; later tests wait for Enabled to come
        ' back after Form3's Button2.
        Assert.False(haupt.Enabled)
        ' The cell click writes a value to merksache.abc; for the Deutsch cell lb43 the test
        ' expects "2".
        Assert.Equal("2", Trim(File.ReadAllText("merksache.abc")))
    End Sub

    <Fact>
    Public Sub Homework_MarksTheSubjectsCells_UntilItIsTickedOff()
        NeuerOrdner()
        StundenplanSpeichern()
        Dim haupt = Starten()
        Klicken(haupt.lb32)
        Dim aufgaben = Fenster(Of Form3)()
        aufgaben.TextBox1.Text = "S. 42 Nr. 3"
        aufgaben.Button1.PerformClick()
        aufgaben.Button2.PerformClick()

        ' Re-enabling can come after further messages, so Warten pumps the loop for up to five
        ' seconds.
        Assert.True(Warten(Function() haupt.Enabled))
        ' Homework marks every Mathe cell, so both Lb1 and lb32 turn IndianRed, while the Deutsch
        ' cell lb43 keeps Bisque.
        Assert.Equal({Color.IndianRed, Color.IndianRed, Color.Bisque}, {haupt.Lb1.BackColor, haupt.lb32.BackColor, haupt.lb43.BackColor})

        Klicken(haupt.Lb1)
        aufgaben = Fenster(Of Form3)()
        ' Clicking the other Mathe cell shows the same saved task as the first check box.
        Assert.Equal("S. 42 Nr. 3", aufgaben.CheckBox1.Text)
        aufgaben.CheckBox1.Checked = True
        aufgaben.Button2.PerformClick()

        Assert.True(Warten(Function() haupt.Enabled))
        Assert.Equal(Color.Bisque, haupt.Lb1.BackColor)
    End Sub

    <Fact>
    Public Sub Homework_KeepsFiveTasksOfOrdinaryLength()
        NeuerOrdner()
        StundenplanSpeichern()
        Dim haupt = Starten()
        Klicken(haupt.lb32)
        Dim aufgaben = Fenster(Of Form3)()
        ' A 31-character task is added five times; the fifth must come back in CheckBox5.
        For n = 1 To 5
            aufgaben.TextBox1.Text = "Arbeitsblatt Bruchrechnen Nr. " & n
            aufgaben.Button1.PerformClick()
        Next
        aufgaben.Button2.PerformClick()
        Assert.True(Warten(Function() haupt.Enabled))

        Klicken(haupt.lb32)
        Assert.Equal("Arbeitsblatt Bruchrechnen Nr. 5", Fenster(Of Form3)().CheckBox5.Text)
    End Sub

    ''' <summary>
    ''' Form3's <<<Arbeiten>>> opens Form4 (exams, green text), <<<Tests>>> Form5 (tests, a single border).
    ''' </summary>
    <Theory>
    <InlineData("<<<Arbeiten>>>", "Arbeit")>
    <InlineData("<<<Tests>>>", "Test")>
    Public Sub NextDate_SavedFromForm3_MarksTheCells_IsAnnouncedAtStart_AndAnEmptyDayClearsIt(ByVal label As String, ByVal art As String)
        NeuerOrdner()
        StundenplanSpeichern()
        Dim haupt = Starten()
        ' Exams mark a cell with green text, tests with a single border.
        Dim Markiert As Func(Of Label, Boolean) = Function(zelle) If(art = "Arbeit", zelle.ForeColor = Color.Green, zelle.BorderStyle = BorderStyle.FixedSingle)
        Dim termin = TerminIn(3, "Brüche")
        Klicken(haupt.lb32)
        ' Form5 derives from Form4, so Fenster(Of Form4) finds the window of either button.
        Klicken(Fenster(Of Form3)().Controls.Cast(Of Control)().Single(Function(c) c.Text = label))
        Dim fenster4 = Fenster(Of Form4)()
        ' Felder 0 to 2 take day, month and year, and Felder 3 the topic.
        fenster4.Felder(0).Text = termin.Termin1
        fenster4.Felder(1).Text = termin.termin2
        fenster4.Felder(2).Text = termin.termin3
        fenster4.Felder(3).Text = termin.Thema
        fenster4.Button1.PerformClick()

        Assert.True(Warten(Function() Markiert(haupt.Lb1) And Markiert(haupt.lb32)))
        ' Only Mathe cells are marked; the Deutsch cell lb43 is not.
        Assert.False(Markiert(haupt.lb43))

        Fenster(Of Form3)().Button2.PerformClick()
        Warten(Function() haupt.Enabled)
        ' A fresh Form1 must read the date back from disk, announce it once and mark lb32 again.
        haupt.Dispose()
        Dim texte As List(Of String) = Nothing
        haupt = Starten(texte)
        Assert.Equal({Now.Date.AddDays(3) & "-" & art & " in Mathe"}, texte)
        Assert.True(Markiert(haupt.lb32))

        Klicken(haupt.lb32)
        Klicken(Fenster(Of Form3)().Controls.Cast(Of Control)().Single(Function(c) c.Text = label))
        fenster4 = Fenster(Of Form4)()
        Assert.Equal(termin.Thema, fenster4.Felder(3).Text)
        ' An empty day field clears the saved date and its marks.
        fenster4.Felder(0).Text = ""
        fenster4.Button1.PerformClick()

        Assert.True(Warten(Function() Not Markiert(haupt.lb32)))
    End Sub
End Class
