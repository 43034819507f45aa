Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Button103 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Transparent
        Me.Button101.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button101.ForeColor = System.Drawing.Color.White
        Me.Button101.Location = New System.Drawing.Point(8, 48)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(48, 24)
        Me.Button101.TabIndex = 110
        Me.Button101.Text = "Start"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(64, 192)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(16, 16)
        Me.Button1.TabIndex = 112
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Blue
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(80, 192)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(16, 16)
        Me.Button2.TabIndex = 113
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Blue
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(96, 192)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(16, 16)
        Me.Button3.TabIndex = 114
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Blue
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(112, 192)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(16, 16)
        Me.Button4.TabIndex = 115
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Blue
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(128, 192)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(16, 16)
        Me.Button5.TabIndex = 116
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Blue
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(144, 192)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(16, 16)
        Me.Button6.TabIndex = 117
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Blue
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.Location = New System.Drawing.Point(160, 192)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(16, 16)
        Me.Button7.TabIndex = 118
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Blue
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(176, 192)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(16, 16)
        Me.Button8.TabIndex = 119
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Blue
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.Location = New System.Drawing.Point(192, 192)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(16, 16)
        Me.Button9.TabIndex = 120
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Blue
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(208, 192)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(16, 16)
        Me.Button10.TabIndex = 121
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Blue
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(64, 176)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(16, 16)
        Me.Button11.TabIndex = 131
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Blue
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.Location = New System.Drawing.Point(80, 176)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(16, 16)
        Me.Button12.TabIndex = 130
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Blue
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(96, 176)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(16, 16)
        Me.Button13.TabIndex = 129
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Blue
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(112, 176)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(16, 16)
        Me.Button14.TabIndex = 128
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Blue
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.Location = New System.Drawing.Point(128, 176)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(16, 16)
        Me.Button15.TabIndex = 127
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Blue
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(144, 176)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(16, 16)
        Me.Button16.TabIndex = 126
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Blue
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.Location = New System.Drawing.Point(160, 176)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(16, 16)
        Me.Button17.TabIndex = 125
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Blue
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.Location = New System.Drawing.Point(176, 176)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(16, 16)
        Me.Button18.TabIndex = 124
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Blue
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.Location = New System.Drawing.Point(192, 176)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(16, 16)
        Me.Button19.TabIndex = 123
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Blue
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(208, 176)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(16, 16)
        Me.Button20.TabIndex = 122
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Blue
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.Location = New System.Drawing.Point(64, 160)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(16, 16)
        Me.Button21.TabIndex = 132
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Blue
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.Location = New System.Drawing.Point(80, 160)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(16, 16)
        Me.Button22.TabIndex = 133
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Blue
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.Location = New System.Drawing.Point(96, 160)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(16, 16)
        Me.Button23.TabIndex = 134
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Blue
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(112, 160)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(16, 16)
        Me.Button24.TabIndex = 135
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Blue
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(128, 160)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(16, 16)
        Me.Button25.TabIndex = 136
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Blue
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.Location = New System.Drawing.Point(144, 160)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(16, 16)
        Me.Button26.TabIndex = 137
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Blue
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.Location = New System.Drawing.Point(160, 160)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(16, 16)
        Me.Button27.TabIndex = 138
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Blue
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.Location = New System.Drawing.Point(176, 160)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(16, 16)
        Me.Button28.TabIndex = 139
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Blue
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.Location = New System.Drawing.Point(192, 160)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(16, 16)
        Me.Button29.TabIndex = 140
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Blue
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(208, 160)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(16, 16)
        Me.Button30.TabIndex = 141
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Blue
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.Location = New System.Drawing.Point(64, 144)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(16, 16)
        Me.Button31.TabIndex = 142
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Blue
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(80, 144)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(16, 16)
        Me.Button32.TabIndex = 143
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Blue
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.Location = New System.Drawing.Point(96, 144)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(16, 16)
        Me.Button33.TabIndex = 144
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Blue
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.Location = New System.Drawing.Point(112, 144)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(16, 16)
        Me.Button34.TabIndex = 145
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Blue
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.Location = New System.Drawing.Point(128, 144)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(16, 16)
        Me.Button35.TabIndex = 146
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Blue
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Location = New System.Drawing.Point(144, 144)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(16, 16)
        Me.Button36.TabIndex = 147
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Blue
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.Location = New System.Drawing.Point(160, 144)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(16, 16)
        Me.Button37.TabIndex = 148
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Blue
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.Location = New System.Drawing.Point(176, 144)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(16, 16)
        Me.Button38.TabIndex = 148
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Blue
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.Location = New System.Drawing.Point(192, 144)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(16, 16)
        Me.Button39.TabIndex = 149
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Blue
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(208, 144)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(16, 16)
        Me.Button40.TabIndex = 150
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Blue
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.Location = New System.Drawing.Point(64, 128)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(16, 16)
        Me.Button41.TabIndex = 151
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Blue
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.Location = New System.Drawing.Point(80, 128)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(16, 16)
        Me.Button42.TabIndex = 152
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Blue
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.Location = New System.Drawing.Point(96, 128)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(16, 16)
        Me.Button43.TabIndex = 153
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Blue
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.Location = New System.Drawing.Point(112, 128)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(16, 16)
        Me.Button44.TabIndex = 154
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Blue
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.Location = New System.Drawing.Point(128, 128)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(16, 16)
        Me.Button45.TabIndex = 155
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Blue
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.Location = New System.Drawing.Point(144, 128)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(16, 16)
        Me.Button46.TabIndex = 156
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Blue
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.Location = New System.Drawing.Point(160, 128)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(16, 16)
        Me.Button47.TabIndex = 157
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Blue
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.Location = New System.Drawing.Point(176, 128)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(16, 16)
        Me.Button48.TabIndex = 158
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Blue
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.Location = New System.Drawing.Point(192, 128)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(16, 16)
        Me.Button49.TabIndex = 159
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Blue
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(208, 128)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(16, 16)
        Me.Button50.TabIndex = 160
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Blue
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.Location = New System.Drawing.Point(64, 112)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(16, 16)
        Me.Button51.TabIndex = 160
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Blue
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.Location = New System.Drawing.Point(80, 112)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(16, 16)
        Me.Button52.TabIndex = 161
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Blue
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.Location = New System.Drawing.Point(96, 112)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(16, 16)
        Me.Button53.TabIndex = 162
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Blue
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.Location = New System.Drawing.Point(112, 112)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(16, 16)
        Me.Button54.TabIndex = 163
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Blue
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.Location = New System.Drawing.Point(128, 112)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(16, 16)
        Me.Button55.TabIndex = 164
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Blue
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.Location = New System.Drawing.Point(144, 112)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(16, 16)
        Me.Button56.TabIndex = 165
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Blue
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.Location = New System.Drawing.Point(160, 112)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(16, 16)
        Me.Button57.TabIndex = 166
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Blue
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.Location = New System.Drawing.Point(176, 112)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(16, 16)
        Me.Button58.TabIndex = 167
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Blue
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.Location = New System.Drawing.Point(192, 112)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(16, 16)
        Me.Button59.TabIndex = 168
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Blue
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(208, 112)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(16, 16)
        Me.Button60.TabIndex = 169
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Blue
        Me.Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.Location = New System.Drawing.Point(64, 96)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(16, 16)
        Me.Button61.TabIndex = 170
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Blue
        Me.Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.Location = New System.Drawing.Point(80, 96)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(16, 16)
        Me.Button62.TabIndex = 171
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Blue
        Me.Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.Location = New System.Drawing.Point(96, 96)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(16, 16)
        Me.Button63.TabIndex = 172
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Blue
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(112, 96)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(16, 16)
        Me.Button64.TabIndex = 173
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Blue
        Me.Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.Location = New System.Drawing.Point(128, 96)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(16, 16)
        Me.Button65.TabIndex = 174
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Blue
        Me.Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.Location = New System.Drawing.Point(144, 96)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(16, 16)
        Me.Button66.TabIndex = 175
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Blue
        Me.Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.Location = New System.Drawing.Point(160, 96)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(16, 16)
        Me.Button67.TabIndex = 176
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Blue
        Me.Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.Location = New System.Drawing.Point(176, 96)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(16, 16)
        Me.Button68.TabIndex = 177
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Blue
        Me.Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.Location = New System.Drawing.Point(192, 96)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(16, 16)
        Me.Button69.TabIndex = 178
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Blue
        Me.Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(208, 96)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(16, 16)
        Me.Button70.TabIndex = 179
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Blue
        Me.Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.Location = New System.Drawing.Point(64, 80)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(16, 16)
        Me.Button71.TabIndex = 180
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Blue
        Me.Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.Location = New System.Drawing.Point(80, 80)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(16, 16)
        Me.Button72.TabIndex = 181
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Blue
        Me.Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.Location = New System.Drawing.Point(96, 80)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(16, 16)
        Me.Button73.TabIndex = 182
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Blue
        Me.Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.Location = New System.Drawing.Point(112, 80)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(16, 16)
        Me.Button74.TabIndex = 183
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Blue
        Me.Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.Location = New System.Drawing.Point(128, 80)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(16, 16)
        Me.Button75.TabIndex = 184
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Blue
        Me.Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.Location = New System.Drawing.Point(144, 80)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(16, 16)
        Me.Button76.TabIndex = 185
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Blue
        Me.Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.Location = New System.Drawing.Point(160, 80)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(16, 16)
        Me.Button77.TabIndex = 186
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Blue
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.Location = New System.Drawing.Point(176, 80)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(16, 16)
        Me.Button78.TabIndex = 187
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Blue
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.Location = New System.Drawing.Point(192, 80)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(16, 16)
        Me.Button79.TabIndex = 188
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Blue
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(208, 80)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(16, 16)
        Me.Button80.TabIndex = 189
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Blue
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.Location = New System.Drawing.Point(64, 64)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(16, 16)
        Me.Button81.TabIndex = 190
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Blue
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.Location = New System.Drawing.Point(80, 64)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(16, 16)
        Me.Button82.TabIndex = 191
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Blue
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.Location = New System.Drawing.Point(96, 64)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(16, 16)
        Me.Button83.TabIndex = 192
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Blue
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.Location = New System.Drawing.Point(112, 64)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(16, 16)
        Me.Button84.TabIndex = 193
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Blue
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.Location = New System.Drawing.Point(128, 64)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(16, 16)
        Me.Button85.TabIndex = 194
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Blue
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.Location = New System.Drawing.Point(144, 64)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(16, 16)
        Me.Button86.TabIndex = 195
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Blue
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.Location = New System.Drawing.Point(160, 64)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(16, 16)
        Me.Button87.TabIndex = 196
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Blue
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.Location = New System.Drawing.Point(176, 64)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(16, 16)
        Me.Button88.TabIndex = 197
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Blue
        Me.Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.Location = New System.Drawing.Point(192, 64)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(16, 16)
        Me.Button89.TabIndex = 198
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Blue
        Me.Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(208, 64)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(16, 16)
        Me.Button90.TabIndex = 199
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Blue
        Me.Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.Location = New System.Drawing.Point(64, 48)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(16, 16)
        Me.Button91.TabIndex = 200
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Blue
        Me.Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.Location = New System.Drawing.Point(80, 48)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(16, 16)
        Me.Button92.TabIndex = 201
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Blue
        Me.Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button93.Location = New System.Drawing.Point(96, 48)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(16, 16)
        Me.Button93.TabIndex = 202
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Blue
        Me.Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.Location = New System.Drawing.Point(112, 48)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(16, 16)
        Me.Button94.TabIndex = 203
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Blue
        Me.Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.Location = New System.Drawing.Point(128, 48)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(16, 16)
        Me.Button95.TabIndex = 204
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Blue
        Me.Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.Location = New System.Drawing.Point(144, 48)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(16, 16)
        Me.Button96.TabIndex = 205
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Blue
        Me.Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.Location = New System.Drawing.Point(160, 48)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(16, 16)
        Me.Button97.TabIndex = 206
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Blue
        Me.Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.Location = New System.Drawing.Point(176, 48)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(16, 16)
        Me.Button98.TabIndex = 207
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Blue
        Me.Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.Location = New System.Drawing.Point(192, 48)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(16, 16)
        Me.Button99.TabIndex = 208
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Blue
        Me.Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.Location = New System.Drawing.Point(208, 48)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(16, 16)
        Me.Button100.TabIndex = 209
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem1})
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem11, Me.MenuItem10})
        Me.MenuItem2.Text = "opties"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem4, Me.MenuItem5, Me.MenuItem6, Me.MenuItem9, Me.MenuItem7})
        Me.MenuItem3.Text = "aantal bommen"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 0
        Me.MenuItem4.Text = "makkelijk"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 1
        Me.MenuItem5.Text = "gemiddeld"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 2
        Me.MenuItem6.Text = "moeilijk"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 3
        Me.MenuItem9.Text = "expert"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 4
        Me.MenuItem7.Text = "aangepast"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 1
        Me.MenuItem11.Text = "cheats"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 2
        Me.MenuItem10.Text = "afsluiten"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem8})
        Me.MenuItem1.Text = "help"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 0
        Me.MenuItem8.Text = "uitleg"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 18)
        Me.Label3.TabIndex = 555555
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1100
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 1
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(248, 24)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(0, 0)
        Me.Button103.TabIndex = 555557
        Me.Button103.Text = "Button103"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(0, 20)
        Me.TextBox2.TabIndex = 45
        Me.TextBox2.Text = ""
        '
        'Button104
        '
        Me.Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button104.Location = New System.Drawing.Point(242, 0)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(0, 0)
        Me.Button104.TabIndex = 555560
        Me.Button104.Text = "ok"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(0, 20)
        Me.TextBox4.TabIndex = 45
        Me.TextBox4.Text = ""
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(245, 0)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(0, 0)
        Me.Button105.TabIndex = 555562
        Me.Button105.Text = "ok"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(16, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(256, 18)
        Me.Label5.TabIndex = 555563
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 18)
        Me.Label6.TabIndex = 555564
        Me.Label6.Text = "tijd:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 0)
        Me.Label2.TabIndex = 555565
        Me.Label2.Text = "hier komt de uitleg te staan dsfslkdfjdkfjksdjflksdjflksjdflksjdflksjdflksjdflksjd" & _
        "lfksjlfksjdlfkjsldkfjslkdfjlskdfjlskdfjlskdfjslkdjflskdjflskdjf"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(40, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 0)
        Me.Label1.TabIndex = 555566
        Me.Label1.Text = "aantal bommen:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 0)
        Me.Label4.TabIndex = 555567
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(120, 32)
        Me.TextBox3.MaxLength = 2
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(0, 20)
        Me.TextBox3.TabIndex = 555568
        Me.TextBox3.Text = ""
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.White
        Me.Button102.Location = New System.Drawing.Point(96, 104)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(0, 0)
        Me.Button102.TabIndex = 555569
        Me.Button102.Text = "bevestig"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(274, 241)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button100)
        Me.Controls.Add(Me.Button99)
        Me.Controls.Add(Me.Button98)
        Me.Controls.Add(Me.Button97)
        Me.Controls.Add(Me.Button96)
        Me.Controls.Add(Me.Button95)
        Me.Controls.Add(Me.Button94)
        Me.Controls.Add(Me.Button93)
        Me.Controls.Add(Me.Button92)
        Me.Controls.Add(Me.Button91)
        Me.Controls.Add(Me.Button90)
        Me.Controls.Add(Me.Button89)
        Me.Controls.Add(Me.Button88)
        Me.Controls.Add(Me.Button87)
        Me.Controls.Add(Me.Button86)
        Me.Controls.Add(Me.Button85)
        Me.Controls.Add(Me.Button84)
        Me.Controls.Add(Me.Button83)
        Me.Controls.Add(Me.Button82)
        Me.Controls.Add(Me.Button81)
        Me.Controls.Add(Me.Button80)
        Me.Controls.Add(Me.Button79)
        Me.Controls.Add(Me.Button78)
        Me.Controls.Add(Me.Button77)
        Me.Controls.Add(Me.Button76)
        Me.Controls.Add(Me.Button75)
        Me.Controls.Add(Me.Button74)
        Me.Controls.Add(Me.Button73)
        Me.Controls.Add(Me.Button72)
        Me.Controls.Add(Me.Button71)
        Me.Controls.Add(Me.Button70)
        Me.Controls.Add(Me.Button69)
        Me.Controls.Add(Me.Button68)
        Me.Controls.Add(Me.Button67)
        Me.Controls.Add(Me.Button66)
        Me.Controls.Add(Me.Button65)
        Me.Controls.Add(Me.Button64)
        Me.Controls.Add(Me.Button63)
        Me.Controls.Add(Me.Button62)
        Me.Controls.Add(Me.Button61)
        Me.Controls.Add(Me.Button60)
        Me.Controls.Add(Me.Button59)
        Me.Controls.Add(Me.Button58)
        Me.Controls.Add(Me.Button57)
        Me.Controls.Add(Me.Button56)
        Me.Controls.Add(Me.Button55)
        Me.Controls.Add(Me.Button54)
        Me.Controls.Add(Me.Button53)
        Me.Controls.Add(Me.Button52)
        Me.Controls.Add(Me.Button50)
        Me.Controls.Add(Me.Button49)
        Me.Controls.Add(Me.Button48)
        Me.Controls.Add(Me.Button47)
        Me.Controls.Add(Me.Button46)
        Me.Controls.Add(Me.Button45)
        Me.Controls.Add(Me.Button44)
        Me.Controls.Add(Me.Button43)
        Me.Controls.Add(Me.Button42)
        Me.Controls.Add(Me.Button41)
        Me.Controls.Add(Me.Button40)
        Me.Controls.Add(Me.Button39)
        Me.Controls.Add(Me.Button37)
        Me.Controls.Add(Me.Button36)
        Me.Controls.Add(Me.Button35)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button33)
        Me.Controls.Add(Me.Button32)
        Me.Controls.Add(Me.Button31)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button26)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.Button38)
        Me.Controls.Add(Me.Button51)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "mijnenveger"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
