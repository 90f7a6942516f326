' Recolours whichever of the fifty labels Lb1 to lb50 currently show a given text: green to
' highlight them, black to return them to plain. The only routine here, entscheidung3, reads each
' label's Text, compares it with the search text, and writes only that label's ForeColor. No state
' is kept between calls, so a highlight stays until a later call with the same text and the False
' flag clears it. Labels whose text does not match are never touched, and callers may use the
' routine in any order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The wie parameter chooses the colour and defaults to True, so a one-argument call
    ''' highlights. Example: if lb3 and lb17 both show "7", entscheidung3("7") turns both green, and
    ''' entscheidung3("7", False) turns both black. A text that no label shows changes nothing.
    ''' Because VB string equality treats Nothing and "" as equal, passing either one matches every
    ''' label whose Text is empty.
    ''' </summary>
    Sub entscheidung3(ByVal was As String, Optional ByVal wie As Boolean = True)
        ' A Boolean has only the two values, so exactly one branch runs. Both branches check the
        ' same fifty labels in the same order, so the True and False paths stay symmetrical.
        Select Case wie
            Case True
                ' Each If stands on its own, with no Exit or ElseIf. Every label showing the text
                ' is therefore recoloured, not just the first, so duplicate texts are all
                ' highlighted together. The comparison uses VB's = operator, so case handling
                ' follows the project's Option Compare setting.
                If Lb1.Text = was Then Lb1.ForeColor = Color.Green
                If lb2.Text = was Then lb2.ForeColor = Color.Green
                If lb3.Text = was Then lb3.ForeColor = Color.Green
                If lb4.Text = was Then lb4.ForeColor = Color.Green
                If lb5.Text = was Then lb5.ForeColor = Color.Green
                If lb6.Text = was Then lb6.ForeColor = Color.Green
                If lb7.Text = was Then lb7.ForeColor = Color.Green
                If lb8.Text = was Then lb8.ForeColor = Color.Green
                If lb9.Text = was Then lb9.ForeColor = Color.Green
                If lb10.Text = was Then lb10.ForeColor = Color.Green
                If lb11.Text = was Then lb11.ForeColor = Color.Green
                If lb12.Text = was Then lb12.ForeColor = Color.Green
                If lb13.Text = was Then lb13.ForeColor = Color.Green
                If lb14.Text = was Then lb14.ForeColor = Color.Green
                If lb15.Text = was Then lb15.ForeColor = Color.Green
                If lb16.Text = was Then lb16.ForeColor = Color.Green
                If lb17.Text = was Then lb17.ForeColor = Color.Green
                If lb18.Text = was Then lb18.ForeColor = Color.Green
                If lb19.Text = was Then lb19.ForeColor = Color.Green
                ' Highlighting only adds green. A label turned green by an earlier call with
                ' another text stays green here, because non-matching labels are skipped rather
                ' than reset.
                If lb20.Text = was Then lb20.ForeColor = Color.Green
                If lb21.Text = was Then lb21.ForeColor = Color.Green
                If lb22.Text = was Then lb22.ForeColor = Color.Green
                If lb23.Text = was Then lb23.ForeColor = Color.Green
                If lb24.Text = was Then lb24.ForeColor = Color.Green
                If lb25.Text = was Then lb25.ForeColor = Color.Green
                If lb26.Text = was Then lb26.ForeColor = Color.Green
                If lb27.Text = was Then lb27.ForeColor = Color.Green
                If lb28.Text = was Then lb28.ForeColor = Color.Green
                If lb29.Text = was Then lb29.ForeColor = Color.Green
                If lb30.Text = was Then lb30.ForeColor = Color.Green
                If lb31.Text = was Then lb31.ForeColor = Color.Green
                If lb32.Text = was Then lb32.ForeColor = Color.Green
                If lb33.Text = was Then lb33.ForeColor = Color.Green
                If lb34.Text = was Then lb34.ForeColor = Color.Green
                If lb35.Text = was Then lb35.ForeColor = Color.Green
                If lb36.Text = was Then lb36.ForeColor = Color.Green
                If lb37.Text = was Then lb37.ForeColor = Color.Green
                If lb38.Text = was Then lb38.ForeColor = Color.Green
                If lb39.Text = was Then lb39.ForeColor = Color.Green
                If lb40.Text = was Then lb40.ForeColor = Color.Green
                If lb41.Text = was Then lb41.ForeColor = Color.Green
                If lb42.Text = was Then lb42.ForeColor = Color.Green
                If lb43.Text = was Then lb43.ForeColor = Color.Green
                If lb44.Text = was Then lb44.ForeColor = Color.Green
                If lb45.Text = was Then lb45.ForeColor = Color.Green
                If lb46.Text = was Then lb46.ForeColor = Color.Green
                If lb47.Text = was Then lb47.ForeColor = Color.Green
                If lb48.Text = was Then lb48.ForeColor = Color.Green
                If lb49.Text = was Then lb49.ForeColor = Color.Green
                ' This is the last label in the fixed set. A label beyond lb50 would need its own
                ' line in both branches to take part in highlighting or clearing.
                If lb50.Text = was Then lb50.ForeColor = Color.Green
            ' The clearing path repeats the same comparisons. It runs only when a caller passes
            ' False explicitly.
            Case False
                ' Clearing always sets Color.Black rather than restoring a saved colour. A label
                ' that had some other ForeColor before it was highlighted comes back black, and a
                ' matching label that was never green also becomes black.
                If Lb1.Text = was Then Lb1.ForeColor = Color.Black
                If lb2.Text = was Then lb2.ForeColor = Color.Black
                If lb3.Text = was Then lb3.ForeColor = Color.Black
                If lb4.Text = was Then lb4.ForeColor = Color.Black
                If lb5.Text = was Then lb5.ForeColor = Color.Black
                If lb6.Text = was Then lb6.ForeColor = Color.Black
                If lb7.Text = was Then lb7.ForeColor = Color.Black
                If lb8.Text = was Then lb8.ForeColor = Color.Black
                If lb9.Text = was Then lb9.ForeColor = Color.Black
                If lb10.Text = was Then lb10.ForeColor = Color.Black
                If lb11.Text = was Then lb11.ForeColor = Color.Black
                If lb12.Text = was Then lb12.ForeColor = Color.Black
                If lb13.Text = was Then lb13.ForeColor = Color.Black
                If lb14.Text = was Then lb14.ForeColor = Color.Black
                If lb15.Text = was Then lb15.ForeColor = Color.Black
                If lb16.Text = was Then lb16.ForeColor = Color.Black
                If lb17.Text = was Then lb17.ForeColor = Color.Black
                If lb18.Text = was Then lb18.ForeColor = Color.Black
                If lb19.Text = was Then lb19.ForeColor = Color.Black
                If lb20.Text = was Then lb20.ForeColor = Color.Black
                If lb21.Text = was Then lb21.ForeColor = Color.Black
                If lb22.Text = was Then lb22.ForeColor = Color.Black
                If lb23.Text = was Then lb23.ForeColor = Color.Black
                If lb24.Text = was Then lb24.ForeColor = Color.Black
                If lb25.Text = was Then lb25.ForeColor = Color.Black
                If lb26.Text = was Then lb26.ForeColor = Color.Black
                If lb27.Text = was Then lb27.ForeColor = Color.Black
                If lb28.Text = was Then lb28.ForeColor = Color.Black
                If lb29.Text = was Then lb29.ForeColor = Color.Black
                If lb30.Text = was Then lb30.ForeColor = Color.Black
                If lb31.Text = was Then lb31.ForeColor = Color.Black
                If lb32.Text = was Then lb32.ForeColor = Color.Black
                If lb33.Text = was Then lb33.ForeColor = Color.Black
                If lb34.Text = was Then lb34.ForeColor = Color.Black
                If lb35.Text = was Then lb35.ForeColor = Color.Black
                If lb36.Text = was Then lb36.ForeColor = Color.Black
                If lb37.Text = was Then lb37.ForeColor = Color.Black
                If lb38.Text = was Then lb38.ForeColor = Color.Black
                If lb39.Text = was Then lb39.ForeColor = Color.Black
                If lb40.Text = was Then lb40.ForeColor = Color.Black
                If lb41.Text = was Then lb41.ForeColor = Color.Black
                If lb42.Text = was Then lb42.ForeColor = Color.Black
                If lb43.Text = was Then lb43.ForeColor = Color.Black
                If lb44.Text = was Then lb44.ForeColor = Color.Black
                If lb45.Text = was Then lb45.ForeColor = Color.Black
                If lb46.Text = was Then lb46.ForeColor = Color.Black
                If lb47.Text = was Then lb47.ForeColor = Color.Black
                If lb48.Text = was Then lb48.ForeColor = Color.Black
                If lb49.Text = was Then lb49.ForeColor = Color.Black
                ' Matching is done on the label's current text at the moment of the call. If a
                ' label's Text changed after it was highlighted, a clearing call with the old text
                ' no longer finds it, and it stays green.
                If lb50.Text = was Then lb50.ForeColor = Color.Black
        End Select
    End Sub
End Class
