' Declares the main window as a Windows Forms Form, together with its labels, main menu items and
' timers, and three private state fields. The constructor builds the base Form and then calls
' InitializeComponent, so the controls exist only after that call returns. Dispose releases the
' component container and then the Form itself. Every control field is declared WithEvents, so any
' method with a matching Handles clause is wired to the control currently stored in that field.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer generierter Code "

    ''' <summary>
    ''' The base Form must be constructed before InitializeComponent runs, because that call creates
    ''' controls and attaches them to this Form.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem Aufruf InitializeComponent() hinzu.

    End Sub

    'Die "Dispose"-Funktion ist von Form überschrieben, um die Komponentenliste des Formulars zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only when Dispose is called from code, not from the finalizer, and
        ' only then are the managed components released.
        If disposing Then
            ' The components field stays Nothing until something assigns it, so disposing it
            ' without this check would throw a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs whether or not disposing is True, so the Form always frees its own
        ' window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds the components that are disposed together with the Form, as done in Dispose above.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new object to one of these fields moves every Handles-bound
    ''' handler from the old object to the new one, and setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents Lb1 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb21 As System.Windows.Forms.Label
    Friend WithEvents lb22 As System.Windows.Forms.Label
    Friend WithEvents lb23 As System.Windows.Forms.Label
    Friend WithEvents lb24 As System.Windows.Forms.Label
    Friend WithEvents lb25 As System.Windows.Forms.Label
    Friend WithEvents lb30 As System.Windows.Forms.Label
    Friend WithEvents lb29 As System.Windows.Forms.Label
    Friend WithEvents lb26 As System.Windows.Forms.Label
    Friend WithEvents lb28 As System.Windows.Forms.Label
    Friend WithEvents lb27 As System.Windows.Forms.Label
    Friend WithEvents lb31 As System.Windows.Forms.Label
    Friend WithEvents lb32 As System.Windows.Forms.Label
    Friend WithEvents lb33 As System.Windows.Forms.Label
    Friend WithEvents lb34 As System.Windows.Forms.Label
    Friend WithEvents lb35 As System.Windows.Forms.Label
    Friend WithEvents lb37 As System.Windows.Forms.Label
    Friend WithEvents lb40 As System.Windows.Forms.Label
    Friend WithEvents lb36 As System.Windows.Forms.Label
    Friend WithEvents lb38 As System.Windows.Forms.Label
    Friend WithEvents lb39 As System.Windows.Forms.Label
    Friend WithEvents lb41 As System.Windows.Forms.Label
    Friend WithEvents lb42 As System.Windows.Forms.Label
    Friend WithEvents lb44 As System.Windows.Forms.Label
    Friend WithEvents lb43 As System.Windows.Forms.Label
    Friend WithEvents lb45 As System.Windows.Forms.Label
    Friend WithEvents lb47 As System.Windows.Forms.Label
    Friend WithEvents lb46 As System.Windows.Forms.Label
    Friend WithEvents lb50 As System.Windows.Forms.Label
    Friend WithEvents lb48 As System.Windows.Forms.Label
    Friend WithEvents lb49 As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update the labels
    ''' directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
#End Region
    ''' <summary>
    ''' Starts as False, because Boolean fields default to False.
    ''' </summary>
    Dim versteckt As Boolean
    ''' <summary>
    ''' Starts at 0, and as a Short it holds only values from -32768 to 32767, so arithmetic beyond
    ''' that range overflows.
    ''' </summary>
    Dim Fach As Short
    ''' <summary>
    ''' In VB.NET the As String clause applies to all three names, so abc, y and ty are all Strings,
    ''' and each starts as Nothing rather than an empty string.
    ''' </summary>
    Dim abc, y, ty As String
End Class
