''' <summary>
''' Next exam of the subject whose code weniger wrote to merksache.abc: day, month and year in
''' nächste(Fach).Termin1 to termin3 and the topic in Thema, kept in the 14 records of Arbeit.dll.
''' Form5 is the same window for tests.
''' </summary>
Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Day, month, year and topic.
    ''' </summary>
    Friend Felder(3) As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Form5 points these at Test.dll and nächsteT.
    ''' </summary>
    Friend Datei As String = "Arbeit.dll"
    Friend Termine() As Termin = nächste
    Private Fach As Short

    Public Sub New()
        MyBase.New()
        Dim namen() As String = {"Tag", "Monat", "Jahr", "Thema"}
        Dim i As Short
        For i = 0 To 3
            Dim name As New System.Windows.Forms.Label
            name.Location = New System.Drawing.Point(8, 12 + 28 * i)
            name.Size = New System.Drawing.Size(48, 16)
            name.Text = namen(i)
            Felder(i) = New System.Windows.Forms.TextBox
            Felder(i).Location = New System.Drawing.Point(64, 8 + 28 * i)
            Felder(i).Size = New System.Drawing.Size(160, 20)
            Me.Controls.Add(name)
            Me.Controls.Add(Felder(i))
        Next
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button1.Location = New System.Drawing.Point(64, 120)
        Me.Button1.Text = "Speichern"
        Me.Controls.Add(Me.Button1)
        Me.ClientSize = New System.Drawing.Size(232, 152)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.Text = "Arbeiten"
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nr As Short = FreeFile()
        FileOpen(nr, "merksache.abc", OpenMode.Input)
        Fach = InputString(nr, LOF(nr)) : FileClose(nr)
        Dim a As Short
        ' Record a + 1 holds the subject with code a.
        If System.IO.File.Exists(Datei) Then
            nr = FreeFile()
            FileOpen(nr, Datei, OpenMode.Random)
            For a = 0 To 13
                FileGet(nr, Termine(a), a + 1)
            Next
            FileClose(nr)
        End If
        Felder(0).Text = Termine(Fach).Termin1
        Felder(1).Text = Termine(Fach).termin2
        Felder(2).Text = Termine(Fach).termin3
        Felder(3).Text = Termine(Fach).Thema
    End Sub

    ''' <summary>
    ''' An empty day clears the subject's flag; Form1's Timer3 recolours once schonwiederwas.abc is
    ''' there.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Termine(Fach).Termin1 = Felder(0).Text
        Termine(Fach).termin2 = Felder(1).Text
        Termine(Fach).termin3 = Felder(2).Text
        Termine(Fach).Thema = Felder(3).Text
        Dim nr As Short = FreeFile()
        Dim a As Short
        FileOpen(nr, Datei, OpenMode.Random)
        For a = 0 To 13
            FilePut(nr, Termine(a), a + 1)
        Next
        FileClose(nr)
        Flagge(Felder(0).Text <> "")
        nr = FreeFile()
        FileOpen(nr, "schonwiederwas.abc", OpenMode.Output)
        FileClose(nr)
        Me.Close()
    End Sub

    Protected Overridable Sub Flagge(ByVal wert As Boolean)
        Markieren(arb, "NotArb.dll", wert)
    End Sub

    ''' <summary>
    ''' Sets the subject's field of flags, codes as in Form3_Closing, and writes flags as the only
    ''' record of flagDatei.
    ''' </summary>
    Friend Sub Markieren(ByRef flags As Fächer, ByVal flagDatei As String, ByVal wert As Boolean)
        Select Case Fach
            Case 1 : flags.Englisch = wert
            Case 2 : flags.Deutsch = wert
            Case 3 : flags.Latein = wert
            Case 4 : flags.Kunst = wert
            Case 5 : flags.Religion = wert
            Case 6 : flags.Geschichte = wert
            Case 7 : flags.PW = wert
            Case 8 : flags.mathe = wert
            Case 9 : flags.Bio = wert
            Case 10 : flags.chemie = wert
            Case 11 : flags.physik = wert
            Case 12 : flags.Info = wert
            Case 13 : flags.sport = wert
        End Select
        Dim nr As Short = FreeFile()
        FileOpen(nr, flagDatei, OpenMode.Random)
        FilePut(nr, flags)
        FileClose(nr)
    End Sub
End Class
