' Shows and edits up to five homework tasks for one subject, whose index Load reads from
' merksache.abc. All fourteen subject records sit in the shared HA array and are stored as
' fixed-length random-access records in Hausaufgaben.dll, with "nichts" marking an empty slot.
' Load fills HA and shows one check box per filled slot. Button1 adds a task to the next hidden
' slot and saves at once, while Button2 clears ticked tasks and closes the form. Closing saves HA
' again, then sets or clears the subject's flag in the shared HN record and writes HN to
' NotHaus.dll.
Option Strict Off
Option Explicit On
Public Class Form3

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Index into HA for the subject being edited; values 1 to 13 map to HN flags in Form3_Closing,
    ''' while 0 is a valid HA index with no flag.
    ''' </summary>
    Private Fach As Short
    Private abc As String
    ' One record of Hausaufgaben.dll holds a subject's five tasks, so it is longer than the
    ' default 128 bytes: about 200 characters a task.
    Private Const Satzlänge As Integer = 1024

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nr As Short = FreeFile()
        FileOpen(nr, "merksache.abc", OpenMode.Input)
        ' With Option Strict Off the whole file text is converted to Short, so a file holding "3"
        ' gives Fach = 3; text that is not a number makes the conversion throw.
        Fach = InputString(nr, LOF(nr)) : FileClose(nr)
        ' FileClose without arguments closes every file opened with FileOpen.
        FileClose()
        Dim a As Short
        ' If the task file exists, records 1 to 14 are read into HA(0) to HA(13). Otherwise every
        ' slot is set to "nichts" and the file is created with those fourteen records, so later
        ' reads find them.
        If System.IO.File.Exists("Hausaufgaben.dll") = True Then
            nr = FreeFile()
            FileOpen(nr, "Hausaufgaben.dll", OpenMode.Random, RecordLength:=Satzlänge)
            For a = 0 To 13
                FileGet(nr, HA(a), a + 1)
            Next
            FileClose(nr)
        ElseIf System.IO.File.Exists("Hausaufgaben.dll") = False Then
            nr = FreeFile()
            FileOpen(nr, "Hausaufgaben.dll", OpenMode.Random, RecordLength:=Satzlänge)
            For a = 0 To 13
                HA(a).Nr_1 = "nichts"
                HA(a).Nr_2 = "nichts"
                HA(a).Nr_3 = "nichts"
                HA(a).Nr_4 = "nichts"
                HA(a).Nr_5 = "nichts"
            Next
            For a = 0 To 13
                FilePut(nr, HA(a), a + 1)
            Next
            FileClose(nr)
        End If

        ' Slots are checked in order 1 to 5, and each filled one overwrites the layout, so
        ' positions follow the highest filled slot. Slot n puts TextBox1 and Button1 at 56 +
        ' 40(n-1), Button2 32 lower, and the form height at 152 + 40(n-1); for slot 3 that gives
        ' 136, 168 and 232. With no filled slot the designer layout stays.
        If HA(Fach).Nr_1 <> "nichts" Then
            CheckBox1.Visible = True : Button2.Top = 88 : Button1.Top = 56 : TextBox1.Top = 56
            Me.Height = 152 : CheckBox1.Text = HA(Fach).Nr_1
        ElseIf HA(Fach).Nr_1 = "nichts" Then
            CheckBox1.Text = "" : CheckBox1.Visible = False
        End If
        If HA(Fach).Nr_2 <> "nichts" Then
            CheckBox2.Visible = True : Button2.Top = 128 : Button1.Top = 96 : TextBox1.Top = 96
            Me.Height = 192 : CheckBox2.Text = HA(Fach).Nr_2
        ElseIf HA(Fach).Nr_2 = "nichts" Then
            CheckBox2.Text = "" : CheckBox2.Visible = False
        End If
        If HA(Fach).Nr_3 <> "nichts" Then
            CheckBox3.Visible = True : Button2.Top = 168 : Button1.Top = 136 : TextBox1.Top = 136
            Me.Height = 232 : CheckBox3.Text = HA(Fach).Nr_3
        ElseIf HA(Fach).Nr_3 = "nichts" Then
            CheckBox3.Text = "" : CheckBox3.Visible = False
        End If
        If HA(Fach).Nr_4 <> "nichts" Then
            CheckBox4.Visible = True : Button2.Top = 208 : Button1.Top = 176 : TextBox1.Top = 176
            Me.Height = 272 : CheckBox4.Text = HA(Fach).Nr_4
        ElseIf HA(Fach).Nr_4 = "nichts" Then
            CheckBox4.Text = "" : CheckBox4.Visible = False
        End If
        If HA(Fach).Nr_5 <> "nichts" Then
            CheckBox5.Visible = True : Button2.Top = 248 : Button1.Top = 216 : TextBox1.Top = 216
            Me.Height = 312 : CheckBox5.Text = HA(Fach).Nr_5
        ElseIf HA(Fach).Nr_5 = "nichts" Then
            CheckBox5.Text = "" : CheckBox5.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Puts the text into the first slot whose check box is hidden, which after Load is the first
    ''' "nichts" slot, and moves the controls below it with the same offsets as Load. Empty text
    ''' leaves that slot as "nichts", and with all five check boxes visible no slot changes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckBox1.Visible = False Then
            If TextBox1.Text <> "" Then
                HA(Fach).Nr_1 = TextBox1.Text
                CheckBox1.Text = TextBox1.Text
                CheckBox1.Visible = True
                Button2.Top = 88 : Button1.Top = 56 : TextBox1.Top = 56
                Me.Height = 152
            Else : HA(Fach).Nr_1 = "nichts"
            End If
        ElseIf CheckBox2.Visible = False Then
            If TextBox1.Text <> "" Then
                HA(Fach).Nr_2 = TextBox1.Text
                CheckBox2.Text = TextBox1.Text
                CheckBox2.Visible = True
                Button2.Top = 128 : Button1.Top = 96 : TextBox1.Top = 96
                Me.Height = 192
            Else : HA(Fach).Nr_2 = "nichts"
            End If
        ElseIf CheckBox3.Visible = False Then
            If TextBox1.Text <> "" Then
                HA(Fach).Nr_3 = TextBox1.Text
                CheckBox3.Text = TextBox1.Text
                CheckBox3.Visible = True
                Button2.Top = 168 : Button1.Top = 136 : TextBox1.Top = 136
                Me.Height = 232
            Else : HA(Fach).Nr_3 = "nichts"
            End If
        ElseIf CheckBox4.Visible = False Then
            If TextBox1.Text <> "" Then
                HA(Fach).Nr_4 = TextBox1.Text
                CheckBox4.Text = TextBox1.Text
                CheckBox4.Visible = True
                Button2.Top = 208 : Button1.Top = 176 : TextBox1.Top = 176
                Me.Height = 272
            Else : HA(Fach).Nr_4 = "nichts"
            End If
        ElseIf CheckBox5.Visible = False Then
            If TextBox1.Text <> "" Then
                HA(Fach).Nr_5 = TextBox1.Text
                CheckBox5.Text = TextBox1.Text
                CheckBox5.Visible = True
                Button2.Top = 248 : Button1.Top = 216 : TextBox1.Top = 216
                Me.Height = 312
            Else : HA(Fach).Nr_5 = "nichts"
            End If
        End If

        ' All fourteen records are rewritten at once, so a new task is stored without waiting for
        ' Form3_Closing.
        Dim nr As Short = FreeFile()
        Dim i As Short
        FileOpen(nr, "Hausaufgaben.dll", OpenMode.Random, RecordLength:=Satzlänge)
        For i = 0 To 13
            FilePut(nr, HA(i), 1 + i)
        Next
        FileClose(nr)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Visible test keeps hidden slots untouched. Cleared slots change only in HA, and
        ' Me.Close raises Closing, which writes them to disk.
        If CheckBox1.Checked = True And CheckBox1.Visible = True Then HA(Fach).Nr_1 = "nichts"
        If CheckBox2.Checked = True And CheckBox2.Visible = True Then HA(Fach).Nr_2 = "nichts"
        If CheckBox3.Checked = True And CheckBox3.Visible = True Then HA(Fach).Nr_3 = "nichts"
        If CheckBox4.Checked = True And CheckBox4.Visible = True Then HA(Fach).Nr_4 = "nichts"
        If CheckBox5.Checked = True And CheckBox5.Visible = True Then HA(Fach).Nr_5 = "nichts"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, not just through Button2, so HA is written back before the subject's
    ''' flag is updated.
    ''' </summary>
    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim nr As Short = FreeFile()
        FileOpen(nr, "Hausaufgaben.dll", OpenMode.Random, RecordLength:=Satzlänge)
        Dim I As Short
        For I = 0 To 13
            FilePut(nr, HA(I), I + 1)
        Next
        FileClose(nr)
        ' If any of the five slots holds a task, the subject's HN flag is set; otherwise it is
        ' cleared. Fach 0 has no flag and leaves HN unchanged.
        If HA(Fach).Nr_1 <> "nichts" Or HA(Fach).Nr_2 <> "nichts" Or HA(Fach).Nr_3 <> "nichts" Or HA(Fach).Nr_4 <> "nichts" Or HA(Fach).Nr_5 <> "nichts" Then
            If Fach = 1 Then HN.Englisch = True
            If Fach = 2 Then HN.Deutsch = True
            If Fach = 3 Then HN.Latein = True
            If Fach = 4 Then HN.Kunst = True
            If Fach = 5 Then HN.Religion = True
            If Fach = 6 Then HN.Geschichte = True
            If Fach = 7 Then HN.PW = True
            If Fach = 8 Then HN.mathe = True
            If Fach = 9 Then HN.Bio = True
            If Fach = 10 Then HN.chemie = True
            If Fach = 11 Then HN.physik = True
            If Fach = 12 Then HN.Info = True
            If Fach = 13 Then HN.sport = True
        Else
            If HA(Fach).Nr_1 = "nichts" And HA(Fach).Nr_2 = "nichts" And HA(Fach).Nr_3 = "nichts" And HA(Fach).Nr_4 = "nichts" And HA(Fach).Nr_5 = "nichts" Then
                If Fach = 1 Then HN.Englisch = False
                If Fach = 2 Then HN.Deutsch = False
                If Fach = 3 Then HN.Latein = False
                If Fach = 4 Then HN.Kunst = False
                If Fach = 5 Then HN.Religion = False
                If Fach = 6 Then HN.Geschichte = False
                If Fach = 7 Then HN.PW = False
                If Fach = 8 Then HN.mathe = False
                If Fach = 9 Then HN.Bio = False
                If Fach = 10 Then HN.chemie = False
                If Fach = 11 Then HN.physik = False
                If Fach = 12 Then HN.Info = False
                If Fach = 13 Then HN.sport = False
            End If
        End If

        Kill("Kontrolle")
        nr = FreeFile()
        ' With no RecordLength the default 128-byte record length applies. FilePut without a
        ' record number writes HN at the current position, which right after opening is record 1.
        FileOpen(nr, "NotHaus.dll", OpenMode.Random)
        FilePut(nr, HN)
        FileClose(nr)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        ' Each click opens a new non-modal Form4, and Form3 stays usable.
        Dim f As New Form4 : f.Show()
    End Sub

    Private Sub Label1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseEnter
        ' Green while the pointer is over the label; MouseLeave restores black.
        Label1.ForeColor = Color.Green
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Label1.ForeColor = Color.Black
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' As with Label1, each click opens a separate Form5 instance.
        Dim f As New Form5
        f.Show()
    End Sub

    Private Sub Label2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter
        Label2.ForeColor = Color.Green
    End Sub

    Private Sub Label2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave
        Label2.ForeColor = Color.Black
    End Sub
End Class
