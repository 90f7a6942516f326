' Keeps fifty labels, Lb1 and lb2 through lb50, in step with user actions and with files in the
' working directory. entscheidung4 gives every label whose text equals a given string one of two
' border styles, and each label's click handler passes that label to weniger. Two menu commands
' delete record files by relative name and blank the matching entries of the shared arrays nächste
' and HA. A third menu command runs Prüfung and then TPrüfung. Timer2 and Timer3 poll for marker
' files and call vergleich once their condition is met, stopping themselves so that later ticks do
' not repeat the call.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the border of every label whose Text equals was: FixedSingle when wie is True, which is
    ''' the default, and Fixed3D when it is False. Labels that do not match are left untouched, so a
    ''' call with True and a later call with False for the same text switch only those labels back
    ''' and forth. For example, if lb7.Text and lb31.Text are both "X", entscheidung4("X") gives
    ''' both a single-line border and entscheidung4("X", False) gives both a 3-D border. If no label
    ''' matches, nothing changes.
    ''' </summary>
    Public Sub entscheidung4(ByVal was As String, Optional ByVal wie As Boolean = True)
        ' Both Boolean values have a branch, so every call runs exactly one of the two blocks. The
        ' blocks differ only in the border style they assign, so a label added to one block needs
        ' the same check in the other to behave the same both ways.
        Select Case wie
            Case True
                ' This is VB string equality, so under the default Option Compare Binary it is
                ' case-sensitive. A was of Nothing compares equal to an empty Text, so such a call
                ' marks every blank label. Each label is checked separately and there is no exit
                ' after the first match, so duplicate texts all change.
                If Lb1.Text = was Then
                    ' The style is assigned whatever the current border is, so repeated calls with
                    ' the same text are harmless and leave the label in the same state.
                    Lb1.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb2.Text = was Then
                    lb2.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb3.Text = was Then
                    lb3.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb4.Text = was Then
                    lb4.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb5.Text = was Then
                    lb5.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb6.Text = was Then
                    lb6.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb7.Text = was Then
                    lb7.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb8.Text = was Then
                    lb8.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb9.Text = was Then
                    lb9.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb10.Text = was Then
                    lb10.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb11.Text = was Then
                    lb11.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb12.Text = was Then
                    lb12.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb13.Text = was Then
                    lb13.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb14.Text = was Then
                    lb14.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb15.Text = was Then
                    lb15.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb16.Text = was Then
                    lb16.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb17.Text = was Then
                    lb17.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb18.Text = was Then
                    lb18.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb19.Text = was Then
                    lb19.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb20.Text = was Then
                    lb20.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb21.Text = was Then
                    lb21.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb22.Text = was Then
                    lb22.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb23.Text = was Then
                    lb23.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb24.Text = was Then
                    lb24.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb25.Text = was Then
                    lb25.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb26.Text = was Then
                    lb26.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb27.Text = was Then
                    lb27.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb28.Text = was Then
                    lb28.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb29.Text = was Then
                    lb29.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb30.Text = was Then
                    lb30.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb31.Text = was Then
                    lb31.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb32.Text = was Then
                    lb32.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb33.Text = was Then
                    lb33.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb34.Text = was Then
                    lb34.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb35.Text = was Then
                    lb35.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb36.Text = was Then
                    lb36.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb37.Text = was Then
                    lb37.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb38.Text = was Then
                    lb38.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb39.Text = was Then
                    lb39.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb40.Text = was Then
                    lb40.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb41.Text = was Then
                    lb41.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb42.Text = was Then
                    lb42.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb43.Text = was Then
                    lb43.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb44.Text = was Then
                    lb44.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb45.Text = was Then
                    lb45.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb46.Text = was Then
                    lb46.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb47.Text = was Then
                    lb47.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb48.Text = was Then
                    lb48.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb49.Text = was Then
                    lb49.BorderStyle = BorderStyle.FixedSingle
                End If
                If lb50.Text = was Then
                    lb50.BorderStyle = BorderStyle.FixedSingle
                End If
            ' The False branch repeats the same fifty checks in the same label order and assigns
            ' Fixed3D instead of FixedSingle.
            Case False
                If Lb1.Text = was Then
                    ' This overrides any earlier style, including None. A call with False on a
                    ' label that was never highlighted still sets it to Fixed3D.
                    Lb1.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb2.Text = was Then
                    lb2.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb3.Text = was Then
                    lb3.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb4.Text = was Then
                    lb4.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb5.Text = was Then
                    lb5.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb6.Text = was Then
                    lb6.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb7.Text = was Then
                    lb7.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb8.Text = was Then
                    lb8.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb9.Text = was Then
                    lb9.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb10.Text = was Then
                    lb10.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb11.Text = was Then
                    lb11.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb12.Text = was Then
                    lb12.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb13.Text = was Then
                    lb13.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb14.Text = was Then
                    lb14.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb15.Text = was Then
                    lb15.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb16.Text = was Then
                    lb16.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb17.Text = was Then
                    lb17.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb18.Text = was Then
                    lb18.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb19.Text = was Then
                    lb19.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb20.Text = was Then
                    lb20.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb21.Text = was Then
                    lb21.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb22.Text = was Then
                    lb22.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb23.Text = was Then
                    lb23.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb24.Text = was Then
                    lb24.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb25.Text = was Then
                    lb25.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb26.Text = was Then
                    lb26.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb27.Text = was Then
                    lb27.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb28.Text = was Then
                    lb28.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb29.Text = was Then
                    lb29.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb30.Text = was Then
                    lb30.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb31.Text = was Then
                    lb31.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb32.Text = was Then
                    lb32.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb33.Text = was Then
                    lb33.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb34.Text = was Then
                    lb34.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb35.Text = was Then
                    lb35.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb36.Text = was Then
                    lb36.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb37.Text = was Then
                    lb37.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb38.Text = was Then
                    lb38.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb39.Text = was Then
                    lb39.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb40.Text = was Then
                    lb40.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb41.Text = was Then
                    lb41.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb42.Text = was Then
                    lb42.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb43.Text = was Then
                    lb43.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb44.Text = was Then
                    lb44.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb45.Text = was Then
                    lb45.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb46.Text = was Then
                    lb46.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb47.Text = was Then
                    lb47.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb48.Text = was Then
                    lb48.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb49.Text = was Then
                    lb49.BorderStyle = BorderStyle.Fixed3D
                End If
                If lb50.Text = was Then
                    lb50.BorderStyle = BorderStyle.Fixed3D
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each click handler passes the clicked label itself to weniger, so weniger receives the
    ''' control and not its text or position. The handlers are wired through their Handles clauses,
    ''' so their order in the file has no effect.
    ''' </summary>
    Private Sub lb25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb25.Click
        weniger(lb25)
    End Sub

    Private Sub lb35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb35.Click
        weniger(lb35)
    End Sub

    Private Sub lb45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb45.Click
        weniger(lb45)
    End Sub

    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        weniger(lb14)
    End Sub

    Private Sub lb24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb24.Click
        weniger(lb24)
    End Sub

    Private Sub lb34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb34.Click
        weniger(lb34)
    End Sub

    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        weniger(lb3)
    End Sub

    Private Sub lb33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb33.Click
        weniger(lb33)
    End Sub

    Private Sub lb43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb43.Click
        weniger(lb43)
    End Sub

    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        weniger(lb4)
    End Sub

    Private Sub lb19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click
        weniger(lb19)
    End Sub

    Private Sub lb36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb36.Click
        weniger(lb36)
    End Sub

    Private Sub lb20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click
        weniger(lb20)
    End Sub

    Private Sub lb47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb47.Click
        weniger(lb47)
    End Sub

    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        weniger(lb15)
    End Sub

    Private Sub lb23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb23.Click
        weniger(lb23)
    End Sub

    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        weniger(lb5)
    End Sub

    Private Sub lb27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb27.Click
        weniger(lb27)
    End Sub

    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        weniger(lb10)
    End Sub

    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        weniger(lb7)
    End Sub

    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        weniger(lb16)
    End Sub

    Private Sub lb49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb49.Click
        weniger(lb49)
    End Sub

    Private Sub lb28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb28.Click
        weniger(lb28)
    End Sub

    Private Sub lb18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click
        weniger(lb18)
    End Sub

    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        weniger(lb9)
    End Sub

    Private Sub lb48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb48.Click
        weniger(lb48)
    End Sub

    Private Sub lb44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb44.Click
        weniger(lb44)
    End Sub

    Private Sub lb26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb26.Click
        weniger(lb26)
    End Sub

    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        weniger(lb8)
    End Sub

    Private Sub lb39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb39.Click
        weniger(lb39)
    End Sub

    Private Sub lb29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb29.Click
        weniger(lb29)
    End Sub

    Private Sub lb32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb32.Click
        weniger(lb32)
    End Sub

    Private Sub lb38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb38.Click
        weniger(lb38)
    End Sub

    Private Sub lb50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb50.Click
        weniger(lb50)
    End Sub

    Private Sub lb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click
        weniger(lb13)
    End Sub

    Private Sub lb42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb42.Click
        weniger(lb42)
    End Sub

    Private Sub lb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click
        weniger(lb12)
    End Sub

    Private Sub lb22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb22.Click
        weniger(lb22)
    End Sub

    Private Sub lb46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb46.Click
        weniger(lb46)
    End Sub

    Private Sub lb30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb30.Click
        weniger(lb30)
    End Sub

    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        weniger(lb6)
    End Sub

    Private Sub lb40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb40.Click
        weniger(lb40)
    End Sub

    Private Sub lb37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb37.Click
        weniger(lb37)
    End Sub

    ''' <summary>
    ''' lb2 follows the same pattern. If a label is renamed, its Handles clause has to name it too,
    ''' or clicks on it no longer reach weniger.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        weniger(lb2)
    End Sub

    Private Sub lb41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb41.Click
        weniger(lb41)
    End Sub

    Private Sub lb31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb31.Click
        weniger(lb31)
    End Sub

    Private Sub lb17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17.Click
        weniger(lb17)
    End Sub

    Private Sub lb21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb21.Click
        weniger(lb21)
    End Sub

    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        weniger(lb11)
    End Sub

    ''' <summary>
    ''' Deletes the saved exam records and clears their copy in memory. Everything here depends on
    ''' Arbeit.dll existing: if it is absent, the in-memory entries are left as they are and
    ''' NotArb.dll is kept even when it exists.
    ''' </summary>
    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        ' File.Exists returns False rather than raising for a missing file, an invalid path or a
        ' path it cannot check. In all of those cases the method does nothing.
        If System.IO.File.Exists("Arbeit.dll") = True Then
            ' The file is deleted before the entries are cleared. If Kill raises an exception, for
            ' example on a locked file, memory stays as it was and NotArb.dll stays in place. The
            ' file name is relative, so it resolves against the current working directory.
            Kill("Arbeit.dll")
            ' The counter covers indices 0 through 12, which is thirteen entries. nächste must
            ' accept every one of those indices, or the assignments inside the loop fail partway
            ' and leave the earlier entries already blanked.
            Dim i As Int16
            ' Step 1 is the default, and the loop visits the entries in ascending order.
            For i = 0 To 12 Step 1
                ' Each of the four fields is set to an empty string rather than Nothing, so code
                ' that reads them afterwards sees a zero-length string.
                nächste(i).Termin1 = ""
                nächste(i).termin2 = ""
                nächste(i).termin3 = ""
                nächste(i).Thema = ""
            Next
            ' NotArb.dll is removed only after Arbeit.dll is deleted and the entries are cleared,
            ' so a failure earlier in this method keeps it.
            If System.IO.File.Exists("NotArb.dll") = True Then
                Kill("NotArb.dll")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the homework records. It acts only when Hausaufgaben.dll exists, and only
    ''' in that case is NotHaus.dll deleted.
    ''' </summary>
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        ' The relative names used here and in the Kill calls resolve against the current working
        ' directory. If that directory changes while the form is open, these checks look in a
        ' different folder.
        If System.IO.File.Exists("Hausaufgaben.dll") = True Then
            ' The file is deleted before HA is touched. If Kill raises, HA keeps its entries and
            ' NotHaus.dll stays, so memory still matches what is left on disk.
            Kill("Hausaufgaben.dll")
            Dim i As Int16
            ' The range 0 To 13 is fourteen entries, one more than the exam-record loop. HA must
            ' hold at least fourteen elements, and all five fields of each entry are blanked.
            For i = 0 To 13 Step 1
                ' The five fields of every entry are blanked with empty strings, in the same way
                ' as in the exam-record handler.
                HA(i).Nr_1 = ""
                HA(i).Nr_2 = ""
                HA(i).Nr_3 = ""
                HA(i).Nr_4 = ""
                HA(i).Nr_5 = ""
            Next
            If System.IO.File.Exists("NotHaus.dll") = True Then
                Kill("NotHaus.dll")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on each Timer2 interval and waits for nurmalkurz.abc to disappear. While the file
    ''' exists, every tick does nothing and the timer keeps running.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' File.Exists also returns False when the path cannot be checked, for example without
        ' permission. Such a case is treated the same as the file being gone, and vergleich runs.
        If System.IO.File.Exists("nurmalkurz.abc") = False Then
            ' The timer is stopped before vergleich runs, so vergleich is reached once per start
            ' of Timer2 even if it takes longer than the interval. If vergleich raises, the timer
            ' is already stopped and does not retry.
            Timer2.Stop()
            vergleich()
        End If
    End Sub

    ''' <summary>
    ''' Works the opposite way to Timer2: it waits for schonwiederwas.abc to appear, deletes it,
    ''' calls vergleich and then stops. If the file never appears, the timer keeps ticking without
    ''' doing anything.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If System.IO.File.Exists("schonwiederwas.abc") = True Then
            ' The marker is deleted before vergleich is called, so a later tick does not see the
            ' same file again. If Kill raises, vergleich is skipped and Stop is not reached, so
            ' the next tick tries again while the file is still there.
            Kill("schonwiederwas.abc")
            vergleich()
            ' Stop comes after vergleich, so Timer3 is not stopped if vergleich raises. The marker
            ' is already gone by then, so later ticks do nothing until a new one is created.
            Timer3.Stop()

        End If
    End Sub
    ''' <summary>
    ''' Each click runs Prüfung and then TPrüfung, in that order. If Prüfung raises, TPrüfung is not
    ''' reached.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Prüfung()
        TPrüfung()
    End Sub

End Class
