Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Lb1 = New System.Windows.Forms.Label
        Me.lb11 = New System.Windows.Forms.Label
        Me.lb21 = New System.Windows.Forms.Label
        Me.lb31 = New System.Windows.Forms.Label
        Me.lb41 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb22 = New System.Windows.Forms.Label
        Me.lb12 = New System.Windows.Forms.Label
        Me.lb42 = New System.Windows.Forms.Label
        Me.lb32 = New System.Windows.Forms.Label
        Me.lb44 = New System.Windows.Forms.Label
        Me.lb23 = New System.Windows.Forms.Label
        Me.lb13 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb43 = New System.Windows.Forms.Label
        Me.lb33 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb34 = New System.Windows.Forms.Label
        Me.lb24 = New System.Windows.Forms.Label
        Me.lb14 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb45 = New System.Windows.Forms.Label
        Me.lb35 = New System.Windows.Forms.Label
        Me.lb25 = New System.Windows.Forms.Label
        Me.lb15 = New System.Windows.Forms.Label
        Me.lb17 = New System.Windows.Forms.Label
        Me.lb47 = New System.Windows.Forms.Label
        Me.lb37 = New System.Windows.Forms.Label
        Me.lb40 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb30 = New System.Windows.Forms.Label
        Me.lb46 = New System.Windows.Forms.Label
        Me.lb20 = New System.Windows.Forms.Label
        Me.lb36 = New System.Windows.Forms.Label
        Me.lb50 = New System.Windows.Forms.Label
        Me.lb38 = New System.Windows.Forms.Label
        Me.lb19 = New System.Windows.Forms.Label
        Me.lb29 = New System.Windows.Forms.Label
        Me.lb39 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb26 = New System.Windows.Forms.Label
        Me.lb48 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb18 = New System.Windows.Forms.Label
        Me.lb28 = New System.Windows.Forms.Label
        Me.lb49 = New System.Windows.Forms.Label
        Me.lb16 = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb27 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Lb1
        '
        Me.Lb1.BackColor = System.Drawing.Color.Bisque
        Me.Lb1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lb1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb1.Location = New System.Drawing.Point(0, 24)
        Me.Lb1.Name = "Lb1"
        Me.Lb1.Size = New System.Drawing.Size(88, 23)
        Me.Lb1.TabIndex = 1
        Me.Lb1.Text = "Nichts"
        Me.Lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.Bisque
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.Location = New System.Drawing.Point(88, 24)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(88, 23)
        Me.lb11.TabIndex = 1
        Me.lb11.Text = "Nichts"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb21
        '
        Me.lb21.BackColor = System.Drawing.Color.Bisque
        Me.lb21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb21.Location = New System.Drawing.Point(176, 24)
        Me.lb21.Name = "lb21"
        Me.lb21.Size = New System.Drawing.Size(88, 23)
        Me.lb21.TabIndex = 1
        Me.lb21.Text = "Nichts"
        Me.lb21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb31
        '
        Me.lb31.BackColor = System.Drawing.Color.Bisque
        Me.lb31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb31.Location = New System.Drawing.Point(264, 24)
        Me.lb31.Name = "lb31"
        Me.lb31.Size = New System.Drawing.Size(88, 23)
        Me.lb31.TabIndex = 1
        Me.lb31.Text = "Nichts"
        Me.lb31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb41
        '
        Me.lb41.BackColor = System.Drawing.Color.Bisque
        Me.lb41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb41.Location = New System.Drawing.Point(352, 24)
        Me.lb41.Name = "lb41"
        Me.lb41.Size = New System.Drawing.Size(88, 23)
        Me.lb41.TabIndex = 1
        Me.lb41.Text = "Nichts"
        Me.lb41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.Bisque
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.Location = New System.Drawing.Point(0, 48)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(88, 23)
        Me.lb2.TabIndex = 1
        Me.lb2.Text = "Nichts"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb22
        '
        Me.lb22.BackColor = System.Drawing.Color.Bisque
        Me.lb22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb22.Location = New System.Drawing.Point(176, 48)
        Me.lb22.Name = "lb22"
        Me.lb22.Size = New System.Drawing.Size(88, 23)
        Me.lb22.TabIndex = 1
        Me.lb22.Text = "Nichts"
        Me.lb22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.Bisque
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.Location = New System.Drawing.Point(88, 48)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(88, 23)
        Me.lb12.TabIndex = 1
        Me.lb12.Text = "Nichts"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb42
        '
        Me.lb42.BackColor = System.Drawing.Color.Bisque
        Me.lb42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb42.Location = New System.Drawing.Point(352, 48)
        Me.lb42.Name = "lb42"
        Me.lb42.Size = New System.Drawing.Size(88, 23)
        Me.lb42.TabIndex = 1
        Me.lb42.Text = "Nichts"
        Me.lb42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb32
        '
        Me.lb32.BackColor = System.Drawing.Color.Bisque
        Me.lb32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb32.Location = New System.Drawing.Point(264, 48)
        Me.lb32.Name = "lb32"
        Me.lb32.Size = New System.Drawing.Size(88, 23)
        Me.lb32.TabIndex = 1
        Me.lb32.Text = "Nichts"
        Me.lb32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb44
        '
        Me.lb44.BackColor = System.Drawing.Color.Bisque
        Me.lb44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb44.Location = New System.Drawing.Point(352, 96)
        Me.lb44.Name = "lb44"
        Me.lb44.Size = New System.Drawing.Size(88, 23)
        Me.lb44.TabIndex = 1
        Me.lb44.Text = "Nichts"
        Me.lb44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb23
        '
        Me.lb23.BackColor = System.Drawing.Color.Bisque
        Me.lb23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb23.Location = New System.Drawing.Point(176, 72)
        Me.lb23.Name = "lb23"
        Me.lb23.Size = New System.Drawing.Size(88, 23)
        Me.lb23.TabIndex = 1
        Me.lb23.Text = "Nichts"
        Me.lb23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.Bisque
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.Location = New System.Drawing.Point(88, 72)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(88, 23)
        Me.lb13.TabIndex = 1
        Me.lb13.Text = "Nichts"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.Bisque
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.Location = New System.Drawing.Point(0, 96)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(88, 23)
        Me.lb4.TabIndex = 1
        Me.lb4.Text = "Nichts"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb43
        '
        Me.lb43.BackColor = System.Drawing.Color.Bisque
        Me.lb43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb43.Location = New System.Drawing.Point(352, 72)
        Me.lb43.Name = "lb43"
        Me.lb43.Size = New System.Drawing.Size(88, 23)
        Me.lb43.TabIndex = 1
        Me.lb43.Text = "Nichts"
        Me.lb43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb33
        '
        Me.lb33.BackColor = System.Drawing.Color.Bisque
        Me.lb33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb33.Location = New System.Drawing.Point(264, 72)
        Me.lb33.Name = "lb33"
        Me.lb33.Size = New System.Drawing.Size(88, 23)
        Me.lb33.TabIndex = 1
        Me.lb33.Text = "Nichts"
        Me.lb33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.Bisque
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.Location = New System.Drawing.Point(0, 72)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(88, 23)
        Me.lb3.TabIndex = 1
        Me.lb3.Text = "Nichts"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb34
        '
        Me.lb34.BackColor = System.Drawing.Color.Bisque
        Me.lb34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb34.Location = New System.Drawing.Point(264, 96)
        Me.lb34.Name = "lb34"
        Me.lb34.Size = New System.Drawing.Size(88, 23)
        Me.lb34.TabIndex = 1
        Me.lb34.Text = "Nichts"
        Me.lb34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb24
        '
        Me.lb24.BackColor = System.Drawing.Color.Bisque
        Me.lb24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb24.Location = New System.Drawing.Point(176, 96)
        Me.lb24.Name = "lb24"
        Me.lb24.Size = New System.Drawing.Size(88, 23)
        Me.lb24.TabIndex = 1
        Me.lb24.Text = "Nichts"
        Me.lb24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.Bisque
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.Location = New System.Drawing.Point(88, 96)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(88, 23)
        Me.lb14.TabIndex = 1
        Me.lb14.Text = "Nichts"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.Bisque
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.Location = New System.Drawing.Point(0, 120)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(88, 23)
        Me.lb5.TabIndex = 1
        Me.lb5.Text = "Nichts"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb45
        '
        Me.lb45.BackColor = System.Drawing.Color.Bisque
        Me.lb45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb45.Location = New System.Drawing.Point(352, 120)
        Me.lb45.Name = "lb45"
        Me.lb45.Size = New System.Drawing.Size(88, 23)
        Me.lb45.TabIndex = 1
        Me.lb45.Text = "Nichts"
        Me.lb45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb35
        '
        Me.lb35.BackColor = System.Drawing.Color.Bisque
        Me.lb35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb35.Location = New System.Drawing.Point(264, 120)
        Me.lb35.Name = "lb35"
        Me.lb35.Size = New System.Drawing.Size(88, 23)
        Me.lb35.TabIndex = 1
        Me.lb35.Text = "Nichts"
        Me.lb35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb25
        '
        Me.lb25.BackColor = System.Drawing.Color.Bisque
        Me.lb25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb25.Location = New System.Drawing.Point(176, 120)
        Me.lb25.Name = "lb25"
        Me.lb25.Size = New System.Drawing.Size(88, 23)
        Me.lb25.TabIndex = 1
        Me.lb25.Text = "Nichts"
        Me.lb25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.Bisque
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.Location = New System.Drawing.Point(88, 120)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(88, 23)
        Me.lb15.TabIndex = 1
        Me.lb15.Text = "Nichts"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb17
        '
        Me.lb17.BackColor = System.Drawing.Color.Bisque
        Me.lb17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb17.Location = New System.Drawing.Point(88, 168)
        Me.lb17.Name = "lb17"
        Me.lb17.Size = New System.Drawing.Size(88, 23)
        Me.lb17.TabIndex = 1
        Me.lb17.Text = "Nichts"
        Me.lb17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb47
        '
        Me.lb47.BackColor = System.Drawing.Color.Bisque
        Me.lb47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb47.Location = New System.Drawing.Point(352, 168)
        Me.lb47.Name = "lb47"
        Me.lb47.Size = New System.Drawing.Size(88, 23)
        Me.lb47.TabIndex = 1
        Me.lb47.Text = "Nichts"
        Me.lb47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb37
        '
        Me.lb37.BackColor = System.Drawing.Color.Bisque
        Me.lb37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb37.Location = New System.Drawing.Point(264, 168)
        Me.lb37.Name = "lb37"
        Me.lb37.Size = New System.Drawing.Size(88, 23)
        Me.lb37.TabIndex = 1
        Me.lb37.Text = "Nichts"
        Me.lb37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb40
        '
        Me.lb40.BackColor = System.Drawing.Color.Bisque
        Me.lb40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb40.Location = New System.Drawing.Point(264, 240)
        Me.lb40.Name = "lb40"
        Me.lb40.Size = New System.Drawing.Size(88, 23)
        Me.lb40.TabIndex = 1
        Me.lb40.Text = "Nichts"
        Me.lb40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.Bisque
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.Location = New System.Drawing.Point(0, 144)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(88, 23)
        Me.lb6.TabIndex = 1
        Me.lb6.Text = "Nichts"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb30
        '
        Me.lb30.BackColor = System.Drawing.Color.Bisque
        Me.lb30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb30.Location = New System.Drawing.Point(176, 240)
        Me.lb30.Name = "lb30"
        Me.lb30.Size = New System.Drawing.Size(88, 23)
        Me.lb30.TabIndex = 1
        Me.lb30.Text = "Nichts"
        Me.lb30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb46
        '
        Me.lb46.BackColor = System.Drawing.Color.Bisque
        Me.lb46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb46.Location = New System.Drawing.Point(352, 144)
        Me.lb46.Name = "lb46"
        Me.lb46.Size = New System.Drawing.Size(88, 23)
        Me.lb46.TabIndex = 1
        Me.lb46.Text = "Nichts"
        Me.lb46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb20
        '
        Me.lb20.BackColor = System.Drawing.Color.Bisque
        Me.lb20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb20.Location = New System.Drawing.Point(88, 240)
        Me.lb20.Name = "lb20"
        Me.lb20.Size = New System.Drawing.Size(88, 23)
        Me.lb20.TabIndex = 1
        Me.lb20.Text = "Nichts"
        Me.lb20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb36
        '
        Me.lb36.BackColor = System.Drawing.Color.Bisque
        Me.lb36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb36.Location = New System.Drawing.Point(264, 144)
        Me.lb36.Name = "lb36"
        Me.lb36.Size = New System.Drawing.Size(88, 23)
        Me.lb36.TabIndex = 1
        Me.lb36.Text = "Nichts"
        Me.lb36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb50
        '
        Me.lb50.BackColor = System.Drawing.Color.Bisque
        Me.lb50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb50.Location = New System.Drawing.Point(352, 240)
        Me.lb50.Name = "lb50"
        Me.lb50.Size = New System.Drawing.Size(88, 23)
        Me.lb50.TabIndex = 1
        Me.lb50.Text = "Nichts"
        Me.lb50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb38
        '
        Me.lb38.BackColor = System.Drawing.Color.Bisque
        Me.lb38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb38.Location = New System.Drawing.Point(264, 192)
        Me.lb38.Name = "lb38"
        Me.lb38.Size = New System.Drawing.Size(88, 23)
        Me.lb38.TabIndex = 1
        Me.lb38.Text = "Nichts"
        Me.lb38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb19
        '
        Me.lb19.BackColor = System.Drawing.Color.Bisque
        Me.lb19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb19.Location = New System.Drawing.Point(88, 216)
        Me.lb19.Name = "lb19"
        Me.lb19.Size = New System.Drawing.Size(88, 23)
        Me.lb19.TabIndex = 1
        Me.lb19.Text = "Nichts"
        Me.lb19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb29
        '
        Me.lb29.BackColor = System.Drawing.Color.Bisque
        Me.lb29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb29.Location = New System.Drawing.Point(176, 216)
        Me.lb29.Name = "lb29"
        Me.lb29.Size = New System.Drawing.Size(88, 23)
        Me.lb29.TabIndex = 1
        Me.lb29.Text = "Nichts"
        Me.lb29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb39
        '
        Me.lb39.BackColor = System.Drawing.Color.Bisque
        Me.lb39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb39.Location = New System.Drawing.Point(264, 216)
        Me.lb39.Name = "lb39"
        Me.lb39.Size = New System.Drawing.Size(88, 23)
        Me.lb39.TabIndex = 1
        Me.lb39.Text = "Nichts"
        Me.lb39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.Bisque
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.Location = New System.Drawing.Point(0, 192)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(88, 23)
        Me.lb8.TabIndex = 1
        Me.lb8.Text = "Nichts"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb26
        '
        Me.lb26.BackColor = System.Drawing.Color.Bisque
        Me.lb26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb26.Location = New System.Drawing.Point(176, 144)
        Me.lb26.Name = "lb26"
        Me.lb26.Size = New System.Drawing.Size(88, 23)
        Me.lb26.TabIndex = 1
        Me.lb26.Text = "Nichts"
        Me.lb26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb48
        '
        Me.lb48.BackColor = System.Drawing.Color.Bisque
        Me.lb48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb48.Location = New System.Drawing.Point(352, 192)
        Me.lb48.Name = "lb48"
        Me.lb48.Size = New System.Drawing.Size(88, 23)
        Me.lb48.TabIndex = 1
        Me.lb48.Text = "Nichts"
        Me.lb48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.Bisque
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.Location = New System.Drawing.Point(0, 216)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(88, 23)
        Me.lb9.TabIndex = 1
        Me.lb9.Text = "Nichts"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb18
        '
        Me.lb18.BackColor = System.Drawing.Color.Bisque
        Me.lb18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb18.Location = New System.Drawing.Point(88, 192)
        Me.lb18.Name = "lb18"
        Me.lb18.Size = New System.Drawing.Size(88, 23)
        Me.lb18.TabIndex = 1
        Me.lb18.Text = "Nichts"
        Me.lb18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb28
        '
        Me.lb28.BackColor = System.Drawing.Color.Bisque
        Me.lb28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb28.Location = New System.Drawing.Point(176, 192)
        Me.lb28.Name = "lb28"
        Me.lb28.Size = New System.Drawing.Size(88, 23)
        Me.lb28.TabIndex = 1
        Me.lb28.Text = "Nichts"
        Me.lb28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb49
        '
        Me.lb49.BackColor = System.Drawing.Color.Bisque
        Me.lb49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb49.Location = New System.Drawing.Point(352, 216)
        Me.lb49.Name = "lb49"
        Me.lb49.Size = New System.Drawing.Size(88, 23)
        Me.lb49.TabIndex = 1
        Me.lb49.Text = "Nichts"
        Me.lb49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.Bisque
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.Location = New System.Drawing.Point(88, 144)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(88, 23)
        Me.lb16.TabIndex = 1
        Me.lb16.Text = "Nichts"
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.Bisque
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.Location = New System.Drawing.Point(0, 168)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(88, 23)
        Me.lb7.TabIndex = 1
        Me.lb7.Text = "Nichts"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.Bisque
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.Location = New System.Drawing.Point(0, 240)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(88, 23)
        Me.lb10.TabIndex = 1
        Me.lb10.Text = "Nichts"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb27
        '
        Me.lb27.BackColor = System.Drawing.Color.Bisque
        Me.lb27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb27.Location = New System.Drawing.Point(176, 168)
        Me.lb27.Name = "lb27"
        Me.lb27.Size = New System.Drawing.Size(88, 23)
        Me.lb27.TabIndex = 1
        Me.lb27.Text = "Nichts"
        Me.lb27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(16, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(56, 23)
        Me.Label52.TabIndex = 2
        Me.Label52.Text = "Montag"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(96, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 23)
        Me.Label53.TabIndex = 2
        Me.Label53.Text = "Dienstag"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(192, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(56, 23)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Mittwoch"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(272, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 23)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "Donnerstag"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(368, 8)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 23)
        Me.Label56.TabIndex = 2
        Me.Label56.Text = "Freitag"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem5, Me.MenuItem6, Me.MenuItem4})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3})
        Me.MenuItem1.Text = "Technisch"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Verstecken"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Neuer Stundenplan"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8})
        Me.MenuItem5.Text = "Hausaufgaben"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Text = "Alle löschen"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem9, Me.MenuItem7, Me.MenuItem10})
        Me.MenuItem6.Text = "Arbeiten"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 0
        Me.MenuItem9.Text = "alle löschen (Arbeiten)"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 1
        Me.MenuItem7.Text = "Nächste?"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "alle löschen (Tests)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "Aktualisieren"
        '
        'Form1
        '
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(440, 259)
        Me.Controls.Add(Me.Lb1)
        Me.Controls.Add(Me.lb11)
        Me.Controls.Add(Me.lb21)
        Me.Controls.Add(Me.lb31)
        Me.Controls.Add(Me.lb41)
        Me.Controls.Add(Me.lb2)
        Me.Controls.Add(Me.lb22)
        Me.Controls.Add(Me.lb12)
        Me.Controls.Add(Me.lb42)
        Me.Controls.Add(Me.lb32)
        Me.Controls.Add(Me.lb44)
        Me.Controls.Add(Me.lb23)
        Me.Controls.Add(Me.lb13)
        Me.Controls.Add(Me.lb4)
        Me.Controls.Add(Me.lb43)
        Me.Controls.Add(Me.lb33)
        Me.Controls.Add(Me.lb3)
        Me.Controls.Add(Me.lb34)
        Me.Controls.Add(Me.lb24)
        Me.Controls.Add(Me.lb14)
        Me.Controls.Add(Me.lb5)
        Me.Controls.Add(Me.lb45)
        Me.Controls.Add(Me.lb35)
        Me.Controls.Add(Me.lb25)
        Me.Controls.Add(Me.lb15)
        Me.Controls.Add(Me.lb17)
        Me.Controls.Add(Me.lb47)
        Me.Controls.Add(Me.lb37)
        Me.Controls.Add(Me.lb40)
        Me.Controls.Add(Me.lb6)
        Me.Controls.Add(Me.lb30)
        Me.Controls.Add(Me.lb46)
        Me.Controls.Add(Me.lb20)
        Me.Controls.Add(Me.lb36)
        Me.Controls.Add(Me.lb50)
        Me.Controls.Add(Me.lb38)
        Me.Controls.Add(Me.lb19)
        Me.Controls.Add(Me.lb29)
        Me.Controls.Add(Me.lb39)
        Me.Controls.Add(Me.lb8)
        Me.Controls.Add(Me.lb26)
        Me.Controls.Add(Me.lb48)
        Me.Controls.Add(Me.lb9)
        Me.Controls.Add(Me.lb18)
        Me.Controls.Add(Me.lb28)
        Me.Controls.Add(Me.lb49)
        Me.Controls.Add(Me.lb16)
        Me.Controls.Add(Me.lb7)
        Me.Controls.Add(Me.lb10)
        Me.Controls.Add(Me.lb27)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Stundenplaner"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
