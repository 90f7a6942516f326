''' <summary>
''' New timetable: one list per lesson, Montag to Freitag in the columns and lessons 1 to 10 in the
''' rows. Speichern writes the five days to Stundenplan.dll as Form1 reads them.
''' </summary>
Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Day d (0 to 4), lesson s + 1 (s 0 to 9) is Stunden(10 * d + s); Form1 shows it in lb(10 * d + s + 1).
    ''' </summary>
    Friend Stunden(49) As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        Dim tage() As String = {"Montag", "Dienstag", "Mittwoch", "Donnerstag", "Freitag"}
        Dim d, s As Short
        For d = 0 To 4
            Dim tag As New System.Windows.Forms.Label
            tag.Location = New System.Drawing.Point(8 + 96 * d, 8)
            tag.Size = New System.Drawing.Size(88, 16)
            tag.Text = tage(d)
            Me.Controls.Add(tag)
            For s = 0 To 9
                Stunden(10 * d + s) = New System.Windows.Forms.ComboBox
                Stunden(10 * d + s).DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
                Stunden(10 * d + s).Items.AddRange(New String() {"", "Englisch", "Deutsch", "Latein", "Kunst", "Religion", "Geschichte", "PW", "Mathe", "Biologie", "Chemie", "Physik", "Info", "Sport"})
                Stunden(10 * d + s).SelectedIndex = 0
                Stunden(10 * d + s).Location = New System.Drawing.Point(8 + 96 * d, 24 + 24 * s)
                Stunden(10 * d + s).Size = New System.Drawing.Size(88, 21)
                Me.Controls.Add(Stunden(10 * d + s))
            Next
        Next
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button1.Location = New System.Drawing.Point(200, 272)
        Me.Button1.Text = "Speichern"
        Me.Controls.Add(Me.Button1)
        Me.ClientSize = New System.Drawing.Size(488, 304)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Text = "Neuer Stundenplan"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim d As Short
        For d = 0 To 4
            Abruf(d).a = Stunden(10 * d).Text
            Abruf(d).b = Stunden(10 * d + 1).Text
            Abruf(d).c = Stunden(10 * d + 2).Text
            Abruf(d).d = Stunden(10 * d + 3).Text
            Abruf(d).e = Stunden(10 * d + 4).Text
            Abruf(d).f = Stunden(10 * d + 5).Text
            Abruf(d).g = Stunden(10 * d + 6).Text
            Abruf(d).h = Stunden(10 * d + 7).Text
            Abruf(d).i = Stunden(10 * d + 8).Text
            Abruf(d).j = Stunden(10 * d + 9).Text
        Next
        ' Random-mode record numbers start at 1, so Montag is record 1.
        Dim nr As Short = FreeFile()
        FileOpen(nr, "Stundenplan.dll", OpenMode.Random)
        For d = 0 To 4
            FilePut(nr, Abruf(d), d + 1)
        Next
        FileClose(nr)
        Me.Close()
    End Sub
End Class
