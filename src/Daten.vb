''' <summary>
''' The records that the windows share. Each is written and read whole with FilePut and FileGet in
''' Random mode, so the fields are plain Strings and Booleans.
''' </summary>
Module Daten
    ''' <summary>
    ''' One weekday of the timetable: a to j are lessons 1 to 10, "" is a free lesson.
    ''' </summary>
    Structure Tag
        Dim a, b, c, d, e, f, g, h, i, j As String
    End Structure

    ''' <summary>
    ''' The five homework slots of one subject; "nichts" marks an empty slot.
    ''' </summary>
    Structure Aufgaben
        Dim Nr_1, Nr_2, Nr_3, Nr_4, Nr_5 As String
    End Structure

    ''' <summary>
    ''' The next exam or test of one subject: day, month, year and topic.
    ''' </summary>
    Structure Termin
        Dim Termin1, termin2, termin3, Thema As String
    End Structure

    ''' <summary>
    ''' One flag per subject: open homework, an exam or a test.
    ''' </summary>
    Structure Fächer
        Dim Englisch, Deutsch, Latein, Kunst, Religion, Geschichte, PW, mathe, Bio, chemie, physik, Info, sport As Boolean
    End Structure

    ''' <summary>
    ''' Montag to Freitag, from Stundenplan.dll.
    ''' </summary>
    Public Abruf(4) As Tag
    ''' <summary>
    ''' Indexed by subject code, from Hausaufgaben.dll.
    ''' </summary>
    Public HA(13) As Aufgaben
    ''' <summary>
    ''' Indexed by subject code, from Arbeit.dll and Test.dll.
    ''' </summary>
    Public nächste(13), nächsteT(13) As Termin
    ''' <summary>
    ''' The flags of NotHaus.dll, NotArb.dll and Nottest.dll.
    ''' </summary>
    Public HN, arb, Tarb As Fächer
End Module
