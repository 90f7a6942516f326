''' <summary>
''' Next test of the subject: Form4's window over Test.dll and nächsteT, with the flags Tarb in
''' Nottest.dll.
''' </summary>
Public Class Form5
    Inherits Form4

    Public Sub New()
        MyBase.New()
        Datei = "Test.dll"
        Termine = nächsteT
        Me.Text = "Tests"
    End Sub

    Protected Overrides Sub Flagge(ByVal wert As Boolean)
        Markieren(Tarb, "Nottest.dll", wert)
    End Sub
End Class
