<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        Me.TextBox00 = New System.Windows.Forms.TextBox()
        Me.TextBox01 = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBox08 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.Solve = New System.Windows.Forms.Button()
        Me.cellP = New System.Windows.Forms.Label()
        Me.cellIm = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.TextBox00.Location = New System.Drawing.Point(12, 12)
        Me.TextBox00.Name = "TextBox00"
        Me.TextBox00.Size = New System.Drawing.Size(24, 20)
        Me.TextBox00.TabIndex = 0
        Me.TextBox01.Location = New System.Drawing.Point(40, 12)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(24, 20)
        Me.TextBox01.TabIndex = 1
        Me.TextBox02.Location = New System.Drawing.Point(68, 12)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(24, 20)
        Me.TextBox02.TabIndex = 2
        Me.TextBox03.Location = New System.Drawing.Point(102, 12)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(24, 20)
        Me.TextBox03.TabIndex = 3
        Me.TextBox04.Location = New System.Drawing.Point(130, 12)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(24, 20)
        Me.TextBox04.TabIndex = 4
        Me.TextBox05.Location = New System.Drawing.Point(158, 12)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(24, 20)
        Me.TextBox05.TabIndex = 5
        Me.TextBox06.Location = New System.Drawing.Point(192, 12)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Size = New System.Drawing.Size(24, 20)
        Me.TextBox06.TabIndex = 6
        Me.TextBox07.Location = New System.Drawing.Point(220, 12)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Size = New System.Drawing.Size(24, 20)
        Me.TextBox07.TabIndex = 7
        Me.TextBox08.Location = New System.Drawing.Point(248, 12)
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Size = New System.Drawing.Size(24, 20)
        Me.TextBox08.TabIndex = 8
        Me.TextBox10.Location = New System.Drawing.Point(12, 38)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(24, 20)
        Me.TextBox10.TabIndex = 9
        Me.TextBox11.Location = New System.Drawing.Point(40, 38)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(24, 20)
        Me.TextBox11.TabIndex = 10
        Me.TextBox12.Location = New System.Drawing.Point(68, 38)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(24, 20)
        Me.TextBox12.TabIndex = 11
        Me.TextBox13.Location = New System.Drawing.Point(102, 38)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(24, 20)
        Me.TextBox13.TabIndex = 12
        Me.TextBox14.Location = New System.Drawing.Point(130, 38)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(24, 20)
        Me.TextBox14.TabIndex = 13
        Me.TextBox15.Location = New System.Drawing.Point(158, 38)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(24, 20)
        Me.TextBox15.TabIndex = 14
        Me.TextBox16.Location = New System.Drawing.Point(192, 38)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(24, 20)
        Me.TextBox16.TabIndex = 15
        Me.TextBox17.Location = New System.Drawing.Point(220, 38)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(24, 20)
        Me.TextBox17.TabIndex = 16
        Me.TextBox18.Location = New System.Drawing.Point(248, 38)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(24, 20)
        Me.TextBox18.TabIndex = 17
        Me.TextBox20.Location = New System.Drawing.Point(12, 64)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(24, 20)
        Me.TextBox20.TabIndex = 18
        Me.TextBox21.Location = New System.Drawing.Point(40, 64)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(24, 20)
        Me.TextBox21.TabIndex = 19
        Me.TextBox22.Location = New System.Drawing.Point(68, 64)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(24, 20)
        Me.TextBox22.TabIndex = 20
        Me.TextBox23.Location = New System.Drawing.Point(102, 64)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(24, 20)
        Me.TextBox23.TabIndex = 21
        Me.TextBox24.Location = New System.Drawing.Point(130, 64)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(24, 20)
        Me.TextBox24.TabIndex = 22
        Me.TextBox25.Location = New System.Drawing.Point(158, 64)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(24, 20)
        Me.TextBox25.TabIndex = 23
        Me.TextBox26.Location = New System.Drawing.Point(192, 64)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(24, 20)
        Me.TextBox26.TabIndex = 24
        Me.TextBox27.Location = New System.Drawing.Point(220, 64)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(24, 20)
        Me.TextBox27.TabIndex = 25
        Me.TextBox28.Location = New System.Drawing.Point(248, 64)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(24, 20)
        Me.TextBox28.TabIndex = 26
        Me.TextBox30.Location = New System.Drawing.Point(12, 96)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(24, 20)
        Me.TextBox30.TabIndex = 27
        Me.TextBox31.Location = New System.Drawing.Point(40, 96)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(24, 20)
        Me.TextBox31.TabIndex = 28
        Me.TextBox32.Location = New System.Drawing.Point(68, 96)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(24, 20)
        Me.TextBox32.TabIndex = 29
        Me.TextBox33.Location = New System.Drawing.Point(102, 96)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(24, 20)
        Me.TextBox33.TabIndex = 30
        Me.TextBox34.Location = New System.Drawing.Point(130, 96)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(24, 20)
        Me.TextBox34.TabIndex = 31
        Me.TextBox35.Location = New System.Drawing.Point(158, 96)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(24, 20)
        Me.TextBox35.TabIndex = 32
        Me.TextBox36.Location = New System.Drawing.Point(192, 96)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(24, 20)
        Me.TextBox36.TabIndex = 33
        Me.TextBox37.Location = New System.Drawing.Point(220, 96)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(24, 20)
        Me.TextBox37.TabIndex = 34
        Me.TextBox38.Location = New System.Drawing.Point(248, 96)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(24, 20)
        Me.TextBox38.TabIndex = 35
        Me.TextBox40.Location = New System.Drawing.Point(12, 122)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(24, 20)
        Me.TextBox40.TabIndex = 36
        Me.TextBox41.Location = New System.Drawing.Point(40, 122)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(24, 20)
        Me.TextBox41.TabIndex = 37
        Me.TextBox42.Location = New System.Drawing.Point(68, 122)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(24, 20)
        Me.TextBox42.TabIndex = 38
        Me.TextBox43.Location = New System.Drawing.Point(102, 122)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(24, 20)
        Me.TextBox43.TabIndex = 39
        Me.TextBox44.Location = New System.Drawing.Point(130, 122)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(24, 20)
        Me.TextBox44.TabIndex = 40
        Me.TextBox45.Location = New System.Drawing.Point(158, 122)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(24, 20)
        Me.TextBox45.TabIndex = 41
        Me.TextBox46.Location = New System.Drawing.Point(192, 122)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(24, 20)
        Me.TextBox46.TabIndex = 42
        Me.TextBox47.Location = New System.Drawing.Point(220, 122)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(24, 20)
        Me.TextBox47.TabIndex = 43
        Me.TextBox48.Location = New System.Drawing.Point(248, 122)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(24, 20)
        Me.TextBox48.TabIndex = 44
        Me.TextBox50.Location = New System.Drawing.Point(12, 148)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(24, 20)
        Me.TextBox50.TabIndex = 45
        Me.TextBox51.Location = New System.Drawing.Point(40, 148)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(24, 20)
        Me.TextBox51.TabIndex = 46
        Me.TextBox52.Location = New System.Drawing.Point(68, 148)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(24, 20)
        Me.TextBox52.TabIndex = 47
        Me.TextBox53.Location = New System.Drawing.Point(102, 148)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(24, 20)
        Me.TextBox53.TabIndex = 48
        Me.TextBox54.Location = New System.Drawing.Point(130, 148)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(24, 20)
        Me.TextBox54.TabIndex = 49
        Me.TextBox55.Location = New System.Drawing.Point(158, 148)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(24, 20)
        Me.TextBox55.TabIndex = 50
        Me.TextBox56.Location = New System.Drawing.Point(192, 148)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(24, 20)
        Me.TextBox56.TabIndex = 51
        Me.TextBox57.Location = New System.Drawing.Point(220, 148)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(24, 20)
        Me.TextBox57.TabIndex = 52
        Me.TextBox58.Location = New System.Drawing.Point(248, 148)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(24, 20)
        Me.TextBox58.TabIndex = 53
        Me.TextBox60.Location = New System.Drawing.Point(12, 180)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(24, 20)
        Me.TextBox60.TabIndex = 54
        Me.TextBox61.Location = New System.Drawing.Point(40, 180)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(24, 20)
        Me.TextBox61.TabIndex = 55
        Me.TextBox62.Location = New System.Drawing.Point(68, 180)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(24, 20)
        Me.TextBox62.TabIndex = 56
        Me.TextBox63.Location = New System.Drawing.Point(102, 180)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(24, 20)
        Me.TextBox63.TabIndex = 57
        Me.TextBox64.Location = New System.Drawing.Point(130, 180)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(24, 20)
        Me.TextBox64.TabIndex = 58
        Me.TextBox65.Location = New System.Drawing.Point(158, 180)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(24, 20)
        Me.TextBox65.TabIndex = 59
        Me.TextBox66.Location = New System.Drawing.Point(192, 180)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(24, 20)
        Me.TextBox66.TabIndex = 60
        Me.TextBox67.Location = New System.Drawing.Point(220, 180)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(24, 20)
        Me.TextBox67.TabIndex = 61
        Me.TextBox68.Location = New System.Drawing.Point(248, 180)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(24, 20)
        Me.TextBox68.TabIndex = 62
        Me.TextBox70.Location = New System.Drawing.Point(12, 206)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(24, 20)
        Me.TextBox70.TabIndex = 63
        Me.TextBox71.Location = New System.Drawing.Point(40, 206)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(24, 20)
        Me.TextBox71.TabIndex = 64
        Me.TextBox72.Location = New System.Drawing.Point(68, 206)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(24, 20)
        Me.TextBox72.TabIndex = 65
        Me.TextBox73.Location = New System.Drawing.Point(102, 206)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(24, 20)
        Me.TextBox73.TabIndex = 66
        Me.TextBox74.Location = New System.Drawing.Point(130, 206)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(24, 20)
        Me.TextBox74.TabIndex = 67
        Me.TextBox75.Location = New System.Drawing.Point(158, 206)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(24, 20)
        Me.TextBox75.TabIndex = 68
        Me.TextBox76.Location = New System.Drawing.Point(192, 206)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(24, 20)
        Me.TextBox76.TabIndex = 69
        Me.TextBox77.Location = New System.Drawing.Point(220, 206)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(24, 20)
        Me.TextBox77.TabIndex = 70
        Me.TextBox78.Location = New System.Drawing.Point(248, 206)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(24, 20)
        Me.TextBox78.TabIndex = 71
        Me.TextBox80.Location = New System.Drawing.Point(12, 232)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(24, 20)
        Me.TextBox80.TabIndex = 72
        Me.TextBox81.Location = New System.Drawing.Point(40, 232)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(24, 20)
        Me.TextBox81.TabIndex = 73
        Me.TextBox82.Location = New System.Drawing.Point(68, 232)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(24, 20)
        Me.TextBox82.TabIndex = 74
        Me.TextBox83.Location = New System.Drawing.Point(102, 232)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(24, 20)
        Me.TextBox83.TabIndex = 75
        Me.TextBox84.Location = New System.Drawing.Point(130, 232)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(24, 20)
        Me.TextBox84.TabIndex = 76
        Me.TextBox85.Location = New System.Drawing.Point(158, 232)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(24, 20)
        Me.TextBox85.TabIndex = 77
        Me.TextBox86.Location = New System.Drawing.Point(192, 232)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(24, 20)
        Me.TextBox86.TabIndex = 78
        Me.TextBox87.Location = New System.Drawing.Point(220, 232)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(24, 20)
        Me.TextBox87.TabIndex = 79
        Me.TextBox88.Location = New System.Drawing.Point(248, 232)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(24, 20)
        Me.TextBox88.TabIndex = 80
        Me.Solve.Location = New System.Drawing.Point(12, 264)
        Me.Solve.Name = "Solve"
        Me.Solve.Size = New System.Drawing.Size(75, 23)
        Me.Solve.TabIndex = 81
        Me.Solve.Text = "Solve"
        Me.cellP.AutoSize = True
        Me.cellP.Location = New System.Drawing.Point(12, 296)
        Me.cellP.Name = "cellP"
        Me.cellP.Text = "cell Position:"
        Me.cellIm.AutoSize = True
        Me.cellIm.Location = New System.Drawing.Point(12, 316)
        Me.cellIm.Name = "cellIm"
        Me.cellIm.Text = "cell impossibles:"
        Me.ClientSize = New System.Drawing.Size(284, 348)
        Me.Controls.Add(Me.TextBox00)
        Me.Controls.Add(Me.TextBox01)
        Me.Controls.Add(Me.TextBox02)
        Me.Controls.Add(Me.TextBox03)
        Me.Controls.Add(Me.TextBox04)
        Me.Controls.Add(Me.TextBox05)
        Me.Controls.Add(Me.TextBox06)
        Me.Controls.Add(Me.TextBox07)
        Me.Controls.Add(Me.TextBox08)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.TextBox70)
        Me.Controls.Add(Me.TextBox71)
        Me.Controls.Add(Me.TextBox72)
        Me.Controls.Add(Me.TextBox73)
        Me.Controls.Add(Me.TextBox74)
        Me.Controls.Add(Me.TextBox75)
        Me.Controls.Add(Me.TextBox76)
        Me.Controls.Add(Me.TextBox77)
        Me.Controls.Add(Me.TextBox78)
        Me.Controls.Add(Me.TextBox80)
        Me.Controls.Add(Me.TextBox81)
        Me.Controls.Add(Me.TextBox82)
        Me.Controls.Add(Me.TextBox83)
        Me.Controls.Add(Me.TextBox84)
        Me.Controls.Add(Me.TextBox85)
        Me.Controls.Add(Me.TextBox86)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.Solve)
        Me.Controls.Add(Me.cellP)
        Me.Controls.Add(Me.cellIm)
        Me.Name = "Form1"
        Me.Text = "Solving sudoku"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TextBox00 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents Solve As System.Windows.Forms.Button
    Friend WithEvents cellP As System.Windows.Forms.Label
    Friend WithEvents cellIm As System.Windows.Forms.Label
End Class
