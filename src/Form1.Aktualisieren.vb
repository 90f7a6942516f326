' Resets every label's look and all in-memory schedule and note records, then rebuilds them from
' whichever data files exist in the working directory. A second handler deletes the stored test
' entries and clears their in-memory copies. Absent files are skipped, so the matching structures
' keep the blank values set during the reset. Calls to laden and vergleich come only after their
' related records have been read. The order of the reads therefore decides what those calls see.
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clearing everything before reading means a missing file leaves empty or False values rather
    ''' than stale ones from an earlier run of this handler.
    ''' </summary>
    Private Sub MenuItem4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' All fifty labels get the same colors and border, whatever styling they had before.
        Lb1.ForeColor = Color.Black
        lb2.ForeColor = Color.Black
        lb3.ForeColor = Color.Black
        lb4.ForeColor = Color.Black
        lb5.ForeColor = Color.Black
        lb6.ForeColor = Color.Black
        lb7.ForeColor = Color.Black
        lb8.ForeColor = Color.Black
        lb9.ForeColor = Color.Black
        lb10.ForeColor = Color.Black
        lb11.ForeColor = Color.Black
        lb12.ForeColor = Color.Black
        lb13.ForeColor = Color.Black
        lb14.ForeColor = Color.Black
        lb15.ForeColor = Color.Black
        lb16.ForeColor = Color.Black
        lb17.ForeColor = Color.Black
        lb18.ForeColor = Color.Black
        lb19.ForeColor = Color.Black
        lb20.ForeColor = Color.Black
        lb21.ForeColor = Color.Black
        lb22.ForeColor = Color.Black
        lb23.ForeColor = Color.Black
        lb24.ForeColor = Color.Black
        lb25.ForeColor = Color.Black
        lb26.ForeColor = Color.Black
        lb27.ForeColor = Color.Black
        lb28.ForeColor = Color.Black
        lb29.ForeColor = Color.Black
        lb30.ForeColor = Color.Black
        lb31.ForeColor = Color.Black
        lb32.ForeColor = Color.Black
        lb33.ForeColor = Color.Black
        lb34.ForeColor = Color.Black
        lb35.ForeColor = Color.Black
        lb36.ForeColor = Color.Black
        lb37.ForeColor = Color.Black
        lb38.ForeColor = Color.Black
        lb39.ForeColor = Color.Black
        lb40.ForeColor = Color.Black
        lb41.ForeColor = Color.Black
        lb42.ForeColor = Color.Black
        lb43.ForeColor = Color.Black
        lb44.ForeColor = Color.Black
        lb45.ForeColor = Color.Black
        lb46.ForeColor = Color.Black
        lb47.ForeColor = Color.Black
        lb48.ForeColor = Color.Black
        lb49.ForeColor = Color.Black
        lb50.ForeColor = Color.Black


        Lb1.BackColor = Color.Bisque
        lb2.BackColor = Color.Bisque
        lb3.BackColor = Color.Bisque
        lb4.BackColor = Color.Bisque
        lb5.BackColor = Color.Bisque
        lb6.BackColor = Color.Bisque
        lb7.BackColor = Color.Bisque
        lb8.BackColor = Color.Bisque
        lb9.BackColor = Color.Bisque
        lb10.BackColor = Color.Bisque
        lb11.BackColor = Color.Bisque
        lb12.BackColor = Color.Bisque
        lb13.BackColor = Color.Bisque
        lb14.BackColor = Color.Bisque
        lb15.BackColor = Color.Bisque
        lb16.BackColor = Color.Bisque
        lb17.BackColor = Color.Bisque
        lb18.BackColor = Color.Bisque
        lb19.BackColor = Color.Bisque
        lb20.BackColor = Color.Bisque
        lb21.BackColor = Color.Bisque
        lb22.BackColor = Color.Bisque
        lb23.BackColor = Color.Bisque
        lb24.BackColor = Color.Bisque
        lb25.BackColor = Color.Bisque
        lb26.BackColor = Color.Bisque
        lb27.BackColor = Color.Bisque
        lb28.BackColor = Color.Bisque
        lb29.BackColor = Color.Bisque
        lb30.BackColor = Color.Bisque
        lb31.BackColor = Color.Bisque
        lb32.BackColor = Color.Bisque
        lb33.BackColor = Color.Bisque
        lb34.BackColor = Color.Bisque
        lb35.BackColor = Color.Bisque
        lb36.BackColor = Color.Bisque
        lb37.BackColor = Color.Bisque
        lb38.BackColor = Color.Bisque
        lb39.BackColor = Color.Bisque
        lb40.BackColor = Color.Bisque
        lb41.BackColor = Color.Bisque
        lb42.BackColor = Color.Bisque
        lb43.BackColor = Color.Bisque
        lb44.BackColor = Color.Bisque
        lb45.BackColor = Color.Bisque
        lb46.BackColor = Color.Bisque
        lb47.BackColor = Color.Bisque
        lb48.BackColor = Color.Bisque
        lb49.BackColor = Color.Bisque
        lb50.BackColor = Color.Bisque


        Lb1.BorderStyle = BorderStyle.Fixed3D
        lb2.BorderStyle = BorderStyle.Fixed3D
        lb3.BorderStyle = BorderStyle.Fixed3D
        lb4.BorderStyle = BorderStyle.Fixed3D
        lb5.BorderStyle = BorderStyle.Fixed3D
        lb6.BorderStyle = BorderStyle.Fixed3D
        lb7.BorderStyle = BorderStyle.Fixed3D
        lb8.BorderStyle = BorderStyle.Fixed3D
        lb9.BorderStyle = BorderStyle.Fixed3D
        lb10.BorderStyle = BorderStyle.Fixed3D
        lb11.BorderStyle = BorderStyle.Fixed3D
        lb12.BorderStyle = BorderStyle.Fixed3D
        lb13.BorderStyle = BorderStyle.Fixed3D
        lb14.BorderStyle = BorderStyle.Fixed3D
        lb15.BorderStyle = BorderStyle.Fixed3D
        lb16.BorderStyle = BorderStyle.Fixed3D
        lb17.BorderStyle = BorderStyle.Fixed3D
        lb18.BorderStyle = BorderStyle.Fixed3D
        lb19.BorderStyle = BorderStyle.Fixed3D
        lb20.BorderStyle = BorderStyle.Fixed3D
        lb21.BorderStyle = BorderStyle.Fixed3D
        lb22.BorderStyle = BorderStyle.Fixed3D
        lb23.BorderStyle = BorderStyle.Fixed3D
        lb24.BorderStyle = BorderStyle.Fixed3D
        lb25.BorderStyle = BorderStyle.Fixed3D
        lb26.BorderStyle = BorderStyle.Fixed3D
        lb27.BorderStyle = BorderStyle.Fixed3D
        lb28.BorderStyle = BorderStyle.Fixed3D
        lb29.BorderStyle = BorderStyle.Fixed3D
        lb30.BorderStyle = BorderStyle.Fixed3D
        lb31.BorderStyle = BorderStyle.Fixed3D
        lb32.BorderStyle = BorderStyle.Fixed3D
        lb33.BorderStyle = BorderStyle.Fixed3D
        lb34.BorderStyle = BorderStyle.Fixed3D
        lb35.BorderStyle = BorderStyle.Fixed3D
        lb36.BorderStyle = BorderStyle.Fixed3D
        lb37.BorderStyle = BorderStyle.Fixed3D
        lb38.BorderStyle = BorderStyle.Fixed3D
        lb39.BorderStyle = BorderStyle.Fixed3D
        lb40.BorderStyle = BorderStyle.Fixed3D
        lb41.BorderStyle = BorderStyle.Fixed3D
        lb42.BorderStyle = BorderStyle.Fixed3D
        lb43.BorderStyle = BorderStyle.Fixed3D
        lb44.BorderStyle = BorderStyle.Fixed3D
        lb45.BorderStyle = BorderStyle.Fixed3D
        lb46.BorderStyle = BorderStyle.Fixed3D
        lb47.BorderStyle = BorderStyle.Fixed3D
        lb48.BorderStyle = BorderStyle.Fixed3D
        lb49.BorderStyle = BorderStyle.Fixed3D
        lb50.BorderStyle = BorderStyle.Fixed3D
        ' The Short i is the array index in every loop, and i + 1 is the 1-based record number
        ' that FileGet expects.
        Dim i As Short
        Dim frei As Short
        ' Abruf is cleared for indexes 0 to 4, which are the five records read back from
        ' Stundenplan.dll below.
        For i = 0 To 4
            Abruf(i).a = ""
            Abruf(i).b = ""
            Abruf(i).c = ""
            Abruf(i).d = ""
            Abruf(i).e = ""
            Abruf(i).e = ""
            Abruf(i).f = ""
            Abruf(i).g = ""
            Abruf(i).h = ""
            Abruf(i).i = ""
            Abruf(i).j = ""

        Next
        ' HA is cleared for indexes 0 to 13, but nothing later in this handler reloads HA from
        ' disk.
        For i = 0 To 13
            HA(i).Nr_1 = ""
            HA(i).Nr_2 = ""
            HA(i).Nr_3 = ""
            HA(i).Nr_4 = ""
            HA(i).Nr_5 = ""
        Next
        HN.Bio = False
        HN.chemie = False
        HN.Deutsch = False
        HN.Englisch = False
        HN.Geschichte = False
        HN.Info = False
        HN.Kunst = False
        HN.Latein = False
        HN.mathe = False
        HN.physik = False
        HN.PW = False
        HN.Religion = False
        HN.sport = False

        ' Indexes 0 to 13 are cleared, but the file loops below only refill 0 to 12, so index 13
        ' of nächste and nächsteT stays empty after a reload.
        For i = 0 To 13
            nächste(i).Termin1 = ""
            nächste(i).termin2 = ""
            nächste(i).termin3 = ""
            nächste(i).Thema = ""
            nächsteT(i).Termin1 = ""
            nächsteT(i).termin2 = ""
            nächsteT(i).termin3 = ""
            nächsteT(i).Thema = ""
        Next


        arb.Bio = False
        arb.chemie = False
        arb.Deutsch = False
        arb.Englisch = False
        arb.Geschichte = False
        arb.Info = False
        arb.Kunst = False
        arb.Latein = False
        arb.mathe = False
        arb.physik = False
        arb.PW = False
        arb.Religion = False
        arb.sport = False
        Tarb.Bio = False
        Tarb.chemie = False
        Tarb.Deutsch = False
        Tarb.Englisch = False
        Tarb.Geschichte = False
        Tarb.Info = False
        Tarb.Kunst = False
        Tarb.Latein = False
        Tarb.mathe = False
        Tarb.physik = False
        Tarb.PW = False
        Tarb.Religion = False
        Tarb.sport = False

        ' Record i + 1 goes into Abruf(i), so record 1 fills index 0 and record 5 fills index 4.
        If File.Exists("Stundenplan.dll") = True Then

            ' FreeFile returns an unused file number, and each block closes its number before the
            ' next block asks for one.
            frei = FreeFile()

            FileOpen(frei, "Stundenplan.dll", OpenMode.Random)

            For i = 0 To 4
                FileGet(frei, Abruf(i), i + 1)
            Next
            FileClose(frei)
            ' laden runs only when the file exists, after all five Abruf records are in place.
            laden()
        End If
        ' abc is not cleared in the reset, so if merksache.abc is missing it keeps whatever it
        ' held before.
        If File.Exists("merksache.abc") = True Then

            frei = FreeFile()

            FileOpen(frei, "merksache.abc", OpenMode.Input)
            ' LineInput reads just the first line of the file, so any further lines are not loaded
            ' into abc.
            abc = LineInput(frei)
            FileClose(frei)
        End If
        If File.Exists("NotHaus.dll") Then
            frei = FreeFile()
            FileOpen(frei, "NotHaus.dll", OpenMode.Random)
            ' Without a record number, FileGet reads from the current position, which is the first
            ' record of the freshly opened file.
            FileGet(frei, HN)
            FileClose(frei)
            ' vergleich can run up to three times. This first call happens before Arbeit.dll,
            ' NotArb.dll, Test.dll and Nottest.dll are read, so at that point arb and Tarb are
            ' still all False and nächste and nächsteT are empty.
            vergleich()
        End If
        If File.Exists("Arbeit.dll") Then
            frei = FreeFile()
            FileOpen(frei, "Arbeit.dll", OpenMode.Random)
            ' Thirteen records, numbered 1 to 13, fill nächste(0) through nächste(12).
            For i = 0 To 12
                FileGet(frei, nächste(i), i + 1)
            Next
            FileClose(frei)

        End If
        If File.Exists("NotArb.dll") Then
            frei = FreeFile()
            FileOpen(frei, "NotArb.dll", OpenMode.Random)
            FileGet(frei, arb)
            FileClose(frei)
            ' By this call HN, nächste and arb are loaded, but nächsteT and Tarb are still in
            ' their reset state.
            vergleich()
        End If

        If File.Exists("Test.dll") Then
            frei = FreeFile()
            FileOpen(frei, "Test.dll", OpenMode.Random)
            ' This is the same 1-based mapping as for Arbeit.dll: record 13 goes into
            ' nächsteT(12).
            For i = 0 To 12
                FileGet(frei, nächsteT(i), i + 1)
            Next
            FileClose(frei)
        End If
        If File.Exists("Nottest.dll") Then
            frei = FreeFile()
            FileOpen(frei, "Nottest.dll", OpenMode.Random)
            FileGet(frei, Tarb)
            FileClose(frei)
            ' Only this last call sees every loaded structure, because Nottest.dll is the final
            ' file read.
            vergleich()
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when Test.dll is absent, so in-memory test entries are cleared only together
    ''' with the file.
    ''' </summary>
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Dim z As Short
        If File.Exists("Test.dll") = True Then
            Kill("Test.dll")
            ' Only indexes 0 to 12 are cleared, matching the records that were loaded. Tarb is not
            ' reset here, so its flags stay in memory until the next full reload.
            For z = 0 To 12
                nächsteT(z).Termin1 = ""
                nächsteT(z).termin2 = ""
                nächsteT(z).termin3 = ""
                nächsteT(z).Thema = ""
            Next z
            ' The flag file is deleted only when the test file existed, so a lone Nottest.dll is
            ' kept.
            If File.Exists("Nottest.dll") = True Then
                Kill("Nottest.dll")
            End If
        End If
    End Sub
End Class
