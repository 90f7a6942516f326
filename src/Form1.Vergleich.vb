' Highlights subject labels on the form by comparing each label's text with thirteen subject names
' and colouring the matches according to boolean flags. vergleich reads the per-subject flags of
' HN, then arb, then Tarb, and for each subject passes the display name and the flag's outcome to
' entscheidung2, entscheidung3 and entscheidung4 in turn. entscheidung2 scans the fixed set of
' fifty labels Lb1 through lb50 and sets the back colour of every label whose Text equals the
' name: IndianRed when the flag is True, Bisque otherwise. Only labels whose text matches are
' touched, so any other label keeps its current colour. The labels' Text must already hold the
' subject names before vergleich runs, or nothing changes.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs three fixed passes in order, HN then arb then Tarb, each covering the same thirteen
    ''' subjects in the same sequence, for thirty-nine calls in all. A False flag is never skipped:
    ''' it is sent explicitly with wie = False, and in entscheidung2 that resets matching labels to
    ''' Bisque. Calling vergleich again after the flags change therefore both sets and clears
    ''' highlights, with no separate reset step needed.
    ''' </summary>
    Public Sub vergleich()
        ' The string argument is the exact text a label must show to be matched. The True case
        ' relies on the optional parameter defaulting to True. Because the test is written as =
        ' True, any flag value that is not True takes the Else branch.
        If HN.Englisch = True Then
            entscheidung2("Englisch")
        Else
            entscheidung2("Englisch", False)
        End If
        If HN.Deutsch = True Then
            entscheidung2("Deutsch")
        Else
            entscheidung2("Deutsch", False)
        End If
        If HN.Latein = True Then
            entscheidung2("Latein")
        Else
            entscheidung2("Latein", False)
        End If
        If HN.Kunst = True Then
            entscheidung2("Kunst")
        Else
            entscheidung2("Kunst", False)
        End If
        If HN.Religion = True Then
            entscheidung2("Religion")
        Else
            entscheidung2("Religion", False)
        End If
        If HN.Geschichte = True Then
            entscheidung2("Geschichte")
        Else
            entscheidung2("Geschichte", False)
        End If
        ' PW is passed exactly as the property is named, so only labels whose Text is PW are
        ' matched.
        If HN.PW = True Then
            entscheidung2("PW")
        Else
            entscheidung2("PW", False)
        End If
        ' From here on, the property name and the passed text can differ (mathe and Mathe, Bio and
        ' Biologie, chemie and Chemie, physik and Physik, sport and Sport). Only the string
        ' argument decides which labels match.
        If HN.mathe = True Then
            entscheidung2("Mathe")
        Else
            entscheidung2("Mathe", False)
        End If
        ' Example: with HN.Bio True and lb7.Text equal to Biologie, lb7 turns IndianRed; with
        ' HN.Bio False, lb7 becomes Bisque. A label showing Bio would match in neither case,
        ' because the call passes Biologie.
        If HN.Bio = True Then
            entscheidung2("Biologie")
        Else
            entscheidung2("Biologie", False)
        End If
        If HN.chemie = True Then
            entscheidung2("Chemie")
        Else
            entscheidung2("Chemie", False)
        End If
        If HN.physik = True Then
            entscheidung2("Physik")
        Else
            entscheidung2("Physik", False)
        End If
        If HN.Info = True Then
            entscheidung2("Info")
        Else
            entscheidung2("Info", False)
        End If
        If HN.sport = True Then
            entscheidung2("Sport")
        Else
            entscheidung2("Sport", False)
        End If

        ' Second pass: the same thirteen subject names and spellings, now driven by arb's flags
        ' and sent to entscheidung3 with the same convention of True by default and an explicit
        ' False. It begins only after all thirteen entscheidung2 calls have finished.
        If arb.Englisch = True Then
            entscheidung3("Englisch")
        Else
            entscheidung3("Englisch", False)
        End If
        If arb.Deutsch = True Then
            entscheidung3("Deutsch")
        Else
            entscheidung3("Deutsch", False)
        End If
        If arb.Latein = True Then
            entscheidung3("Latein")
        Else
            entscheidung3("Latein", False)
        End If
        If arb.Kunst = True Then
            entscheidung3("Kunst")
        Else
            entscheidung3("Kunst", False)
        End If
        If arb.Religion = True Then
            entscheidung3("Religion")
        Else
            entscheidung3("Religion", False)
        End If
        If arb.Geschichte = True Then
            entscheidung3("Geschichte")
        Else
            entscheidung3("Geschichte", False)
        End If
        If arb.PW = True Then
            entscheidung3("PW")
        Else
            entscheidung3("PW", False)
        End If
        If arb.mathe = True Then
            entscheidung3("Mathe")
        Else
            ' This uses the same mathe-to-Mathe mapping as the first pass. A renamed display text
            ' has to be changed in all three passes so that they keep matching the same labels.
            entscheidung3("Mathe", False)
        End If
        If arb.Bio = True Then
            entscheidung3("Biologie")
        Else
            entscheidung3("Biologie", False)
        End If
        If arb.chemie = True Then
            entscheidung3("Chemie")
        Else
            entscheidung3("Chemie", False)
        End If
        If arb.physik = True Then
            entscheidung3("Physik")
        Else
            entscheidung3("Physik", False)
        End If
        If arb.Info = True Then
            entscheidung3("Info")
        Else
            entscheidung3("Info", False)
        End If
        If arb.sport = True Then
            entscheidung3("Sport")
        Else
            entscheidung3("Sport", False)
        End If

        ' Third pass, for Tarb and entscheidung4, in the same subject order. If a later pass
        ' recolours a label that an earlier pass already coloured, the last write decides what the
        ' user sees.
        If Tarb.Englisch = True Then
            entscheidung4("Englisch")
        Else
            entscheidung4("Englisch", False)
        End If
        If Tarb.Deutsch = True Then
            entscheidung4("Deutsch")
        Else
            entscheidung4("Deutsch", False)
        End If
        If Tarb.Latein = True Then
            entscheidung4("Latein")
        Else
            entscheidung4("Latein", False)
        End If
        If Tarb.Kunst = True Then
            entscheidung4("Kunst")
        Else
            entscheidung4("Kunst", False)
        End If
        If Tarb.Religion = True Then
            entscheidung4("Religion")
        Else
            entscheidung4("Religion", False)
        End If
        If Tarb.Geschichte = True Then
            entscheidung4("Geschichte")
        Else
            entscheidung4("Geschichte", False)
        End If
        If Tarb.PW = True Then
            entscheidung4("PW")
        Else
            entscheidung4("PW", False)
        End If
        If Tarb.mathe = True Then
            entscheidung4("Mathe")
        Else
            entscheidung4("Mathe", False)
        End If
        If Tarb.Bio = True Then
            entscheidung4("Biologie")
        Else
            entscheidung4("Biologie", False)
        End If
        If Tarb.chemie = True Then
            entscheidung4("Chemie")
        Else
            entscheidung4("Chemie", False)
        End If
        If Tarb.physik = True Then
            entscheidung4("Physik")
        Else
            entscheidung4("Physik", False)
        End If
        If Tarb.Info = True Then
            entscheidung4("Info")
        Else
            entscheidung4("Info", False)
        End If
        If Tarb.sport = True Then
            entscheidung4("Sport")
        Else
            ' Sport is the last subject of every pass, so vergleich returns right after this call.
            entscheidung4("Sport", False)
        End If
    End Sub
    ''' <summary>
    ''' Colours every label among Lb1 to lb50 whose Text equals was; wie chooses the colour, with
    ''' True (the default when omitted) giving IndianRed and False giving Bisque. Each label is
    ''' checked on its own with no early exit, so duplicates are all recoloured. For example, if lb3
    ''' and lb41 both read Deutsch, a single call with Deutsch colours both. The method returns
    ''' nothing, and its only effect is on BackColor.
    ''' </summary>
    Public Sub entscheidung2(ByVal was As String, Optional ByVal wie As Boolean = True)
        ' wie is a Boolean, so exactly one of the two branches runs. They differ only in the
        ' colour they assign.
        If wie = True Then
            ' The = comparison on strings follows the Option Compare setting, which defaults to
            ' Binary and is case-sensitive. Under Binary, Mathe and mathe do not match; they match
            ' only under Option Compare Text. Leading or trailing spaces in a label's text also
            ' prevent a match.
            If Lb1.Text = was Then
                Lb1.BackColor = Color.IndianRed
            End If
            If lb2.Text = was Then
                lb2.BackColor = Color.IndianRed
            End If
            If lb3.Text = was Then
                lb3.BackColor = Color.IndianRed
            End If
            If lb4.Text = was Then
                lb4.BackColor = Color.IndianRed
            End If
            If lb5.Text = was Then
                lb5.BackColor = Color.IndianRed
            End If
            If lb6.Text = was Then
                lb6.BackColor = Color.IndianRed
            End If
            If lb7.Text = was Then
                lb7.BackColor = Color.IndianRed
            End If
            If lb8.Text = was Then
                lb8.BackColor = Color.IndianRed
            End If
            If lb9.Text = was Then
                lb9.BackColor = Color.IndianRed
            End If
            If lb10.Text = was Then
                lb10.BackColor = Color.IndianRed
            End If

            ' Each label is written out by name in blocks of ten rather than looped over as a
            ' collection. Adding another label therefore means adding one check to the IndianRed
            ' branch and one to the Bisque branch.
            If lb11.Text = was Then
                lb11.BackColor = Color.IndianRed
            End If
            If lb12.Text = was Then
                lb12.BackColor = Color.IndianRed
            End If
            If lb13.Text = was Then
                lb13.BackColor = Color.IndianRed
            End If
            If lb14.Text = was Then
                lb14.BackColor = Color.IndianRed
            End If
            If lb15.Text = was Then
                lb15.BackColor = Color.IndianRed
            End If
            If lb16.Text = was Then
                lb16.BackColor = Color.IndianRed
            End If
            If lb17.Text = was Then
                lb17.BackColor = Color.IndianRed
            End If
            If lb18.Text = was Then
                lb18.BackColor = Color.IndianRed
            End If
            If lb19.Text = was Then
                lb19.BackColor = Color.IndianRed
            End If
            If lb20.Text = was Then
                lb20.BackColor = Color.IndianRed
            End If
            If lb21.Text = was Then
                lb21.BackColor = Color.IndianRed
            End If
            If lb22.Text = was Then
                lb22.BackColor = Color.IndianRed
            End If
            If lb23.Text = was Then
                lb23.BackColor = Color.IndianRed
            End If
            If lb24.Text = was Then
                lb24.BackColor = Color.IndianRed
            End If
            If lb25.Text = was Then
                lb25.BackColor = Color.IndianRed
            End If
            If lb26.Text = was Then
                lb26.BackColor = Color.IndianRed
            End If
            If lb27.Text = was Then
                lb27.BackColor = Color.IndianRed
            End If
            If lb28.Text = was Then
                lb28.BackColor = Color.IndianRed
            End If
            If lb29.Text = was Then
                lb29.BackColor = Color.IndianRed
            End If
            If lb30.Text = was Then
                lb30.BackColor = Color.IndianRed
            End If

            ' The same per-label check continues for lb31 to lb40. Order between labels does not
            ' matter, because each check touches only its own label.
            If lb31.Text = was Then
                lb31.BackColor = Color.IndianRed
            End If
            If lb32.Text = was Then
                lb32.BackColor = Color.IndianRed
            End If
            If lb33.Text = was Then
                lb33.BackColor = Color.IndianRed
            End If
            If lb34.Text = was Then
                lb34.BackColor = Color.IndianRed
            End If
            If lb35.Text = was Then
                lb35.BackColor = Color.IndianRed
            End If
            If lb36.Text = was Then
                lb36.BackColor = Color.IndianRed
            End If
            If lb37.Text = was Then
                lb37.BackColor = Color.IndianRed
            End If
            If lb38.Text = was Then
                lb38.BackColor = Color.IndianRed
            End If
            If lb39.Text = was Then
                lb39.BackColor = Color.IndianRed
            End If
            If lb40.Text = was Then
                lb40.BackColor = Color.IndianRed
            End If

            If lb41.Text = was Then
                lb41.BackColor = Color.IndianRed
            End If
            If lb42.Text = was Then
                lb42.BackColor = Color.IndianRed
            End If
            If lb43.Text = was Then
                lb43.BackColor = Color.IndianRed
            End If
            If lb44.Text = was Then
                lb44.BackColor = Color.IndianRed
            End If
            If lb45.Text = was Then
                lb45.BackColor = Color.IndianRed
            End If
            If lb46.Text = was Then
                lb46.BackColor = Color.IndianRed
            End If
            If lb47.Text = was Then
                lb47.BackColor = Color.IndianRed
            End If
            If lb48.Text = was Then
                lb48.BackColor = Color.IndianRed
            End If
            If lb49.Text = was Then
                lb49.BackColor = Color.IndianRed
            End If
            ' lb50 is the last label covered, so a label beyond it on the form is never coloured
            ' by this method.
            If lb50.Text = was Then
                lb50.BackColor = Color.IndianRed
            End If
        ElseIf wie = False Then

            ' Bisque branch: the same fifty comparisons as above, used for flags that are not
            ' True. It acts as the reset for labels that an earlier call to vergleich turned
            ' IndianRed.
            If Lb1.Text = was Then
                Lb1.BackColor = Color.Bisque
            End If
            If lb2.Text = was Then
                lb2.BackColor = Color.Bisque
            End If
            If lb3.Text = was Then
                lb3.BackColor = Color.Bisque
            End If
            If lb4.Text = was Then
                lb4.BackColor = Color.Bisque
            End If
            If lb5.Text = was Then
                lb5.BackColor = Color.Bisque
            End If
            If lb6.Text = was Then
                lb6.BackColor = Color.Bisque
            End If
            If lb7.Text = was Then
                lb7.BackColor = Color.Bisque
            End If
            If lb8.Text = was Then
                lb8.BackColor = Color.Bisque
            End If
            If lb9.Text = was Then
                lb9.BackColor = Color.Bisque
            End If
            If lb10.Text = was Then
                lb10.BackColor = Color.Bisque
            End If

            If lb11.Text = was Then
                lb11.BackColor = Color.Bisque
            End If
            If lb12.Text = was Then
                lb12.BackColor = Color.Bisque
            End If
            If lb13.Text = was Then
                lb13.BackColor = Color.Bisque
            End If
            If lb14.Text = was Then
                lb14.BackColor = Color.Bisque
            End If
            If lb15.Text = was Then
                lb15.BackColor = Color.Bisque
            End If
            If lb16.Text = was Then
                lb16.BackColor = Color.Bisque
            End If
            If lb17.Text = was Then
                lb17.BackColor = Color.Bisque
            End If
            If lb18.Text = was Then
                lb18.BackColor = Color.Bisque
            End If
            If lb19.Text = was Then
                lb19.BackColor = Color.Bisque
            End If
            If lb20.Text = was Then
                lb20.BackColor = Color.Bisque
            End If

            If lb21.Text = was Then
                lb21.BackColor = Color.Bisque
            End If
            If lb22.Text = was Then
                lb22.BackColor = Color.Bisque
            End If
            If lb23.Text = was Then
                lb23.BackColor = Color.Bisque
            End If
            If lb24.Text = was Then
                lb24.BackColor = Color.Bisque
            End If
            If lb25.Text = was Then
                lb25.BackColor = Color.Bisque
            End If
            If lb26.Text = was Then
                lb26.BackColor = Color.Bisque
            End If
            If lb27.Text = was Then
                lb27.BackColor = Color.Bisque
            End If
            If lb28.Text = was Then
                lb28.BackColor = Color.Bisque
            End If
            If lb29.Text = was Then
                lb29.BackColor = Color.Bisque
            End If
            If lb30.Text = was Then
                lb30.BackColor = Color.Bisque
            End If

            If lb31.Text = was Then
                lb31.BackColor = Color.Bisque
            End If
            If lb32.Text = was Then
                lb32.BackColor = Color.Bisque
            End If
            If lb33.Text = was Then
                lb33.BackColor = Color.Bisque
            End If
            If lb34.Text = was Then
                lb34.BackColor = Color.Bisque
            End If
            If lb35.Text = was Then
                lb35.BackColor = Color.Bisque
            End If
            If lb36.Text = was Then
                lb36.BackColor = Color.Bisque
            End If
            If lb37.Text = was Then
                lb37.BackColor = Color.Bisque
            End If
            If lb38.Text = was Then
                lb38.BackColor = Color.Bisque
            End If
            If lb39.Text = was Then
                lb39.BackColor = Color.Bisque
            End If
            If lb40.Text = was Then
                lb40.BackColor = Color.Bisque
            End If

            If lb41.Text = was Then
                lb41.BackColor = Color.Bisque
            End If
            If lb42.Text = was Then
                lb42.BackColor = Color.Bisque
            End If
            If lb43.Text = was Then
                lb43.BackColor = Color.Bisque
            End If
            If lb44.Text = was Then
                lb44.BackColor = Color.Bisque
            End If
            If lb45.Text = was Then
                lb45.BackColor = Color.Bisque
            End If
            If lb46.Text = was Then
                lb46.BackColor = Color.Bisque
            End If
            If lb47.Text = was Then
                lb47.BackColor = Color.Bisque
            End If
            If lb48.Text = was Then
                lb48.BackColor = Color.Bisque
            End If
            If lb49.Text = was Then
                lb49.BackColor = Color.Bisque
            End If
            ' Both branches must list the same labels. A label missing here could turn IndianRed
            ' but would never be set back to Bisque.
            If lb50.Text = was Then
                lb50.BackColor = Color.Bisque
            End If
        End If
    End Sub
End Class
