<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RomanNumerals
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RomanNumerals))
        Me.Label1 = New System.Windows.Forms.Label()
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
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.Button111 = New System.Windows.Forms.Button()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(464, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(267, 37)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Roman Numerals"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Button1.Location = New System.Drawing.Point(63, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 35)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(132, 104)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 35)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(199, 104)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 35)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(266, 104)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 35)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Red
        Me.Button5.Location = New System.Drawing.Point(333, 104)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(61, 35)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "5"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Yellow
        Me.Button6.Location = New System.Drawing.Point(400, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(61, 35)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Red
        Me.Button7.Location = New System.Drawing.Point(467, 104)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(61, 35)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "7"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Yellow
        Me.Button8.Location = New System.Drawing.Point(534, 104)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(61, 35)
        Me.Button8.TabIndex = 8
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Red
        Me.Button9.Location = New System.Drawing.Point(601, 104)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(61, 35)
        Me.Button9.TabIndex = 9
        Me.Button9.Text = "9"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Yellow
        Me.Button10.Location = New System.Drawing.Point(668, 104)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(61, 35)
        Me.Button10.TabIndex = 10
        Me.Button10.Text = "10"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Red
        Me.Button11.Location = New System.Drawing.Point(736, 104)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(61, 35)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "11"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Yellow
        Me.Button12.Location = New System.Drawing.Point(803, 104)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(61, 35)
        Me.Button12.TabIndex = 12
        Me.Button12.Text = "12"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.Red
        Me.Button13.Location = New System.Drawing.Point(870, 104)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(61, 35)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Yellow
        Me.Button14.Location = New System.Drawing.Point(937, 103)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(61, 35)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Red
        Me.Button15.Location = New System.Drawing.Point(1004, 103)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(61, 36)
        Me.Button15.TabIndex = 15
        Me.Button15.Text = "15"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.Yellow
        Me.Button16.Location = New System.Drawing.Point(1071, 104)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(61, 35)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "16"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.Yellow
        Me.Button17.Location = New System.Drawing.Point(65, 158)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(61, 35)
        Me.Button17.TabIndex = 17
        Me.Button17.Text = "17"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Red
        Me.Button18.Location = New System.Drawing.Point(132, 158)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(61, 35)
        Me.Button18.TabIndex = 18
        Me.Button18.Text = "18"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.Yellow
        Me.Button19.Location = New System.Drawing.Point(199, 158)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(61, 35)
        Me.Button19.TabIndex = 19
        Me.Button19.Text = "19"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.Red
        Me.Button20.Location = New System.Drawing.Point(266, 158)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(61, 35)
        Me.Button20.TabIndex = 20
        Me.Button20.Text = "20"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Yellow
        Me.Button21.Location = New System.Drawing.Point(333, 158)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(61, 35)
        Me.Button21.TabIndex = 21
        Me.Button21.Text = "21"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.Red
        Me.Button22.Location = New System.Drawing.Point(400, 158)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(61, 35)
        Me.Button22.TabIndex = 22
        Me.Button22.Text = "22"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Yellow
        Me.Button23.Location = New System.Drawing.Point(467, 158)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(61, 35)
        Me.Button23.TabIndex = 23
        Me.Button23.Text = "23"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.Red
        Me.Button24.Location = New System.Drawing.Point(534, 158)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(61, 35)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "24"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Yellow
        Me.Button25.Location = New System.Drawing.Point(602, 158)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(61, 35)
        Me.Button25.TabIndex = 25
        Me.Button25.Text = "25"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.Red
        Me.Button26.Location = New System.Drawing.Point(670, 158)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(61, 35)
        Me.Button26.TabIndex = 26
        Me.Button26.Text = "26"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.Yellow
        Me.Button27.Location = New System.Drawing.Point(736, 158)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(61, 35)
        Me.Button27.TabIndex = 27
        Me.Button27.Text = "27"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.Red
        Me.Button28.Location = New System.Drawing.Point(803, 158)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(61, 35)
        Me.Button28.TabIndex = 28
        Me.Button28.Text = "28"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.Yellow
        Me.Button29.Location = New System.Drawing.Point(870, 158)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(61, 35)
        Me.Button29.TabIndex = 29
        Me.Button29.Text = "29"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.Red
        Me.Button30.Location = New System.Drawing.Point(937, 158)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(61, 35)
        Me.Button30.TabIndex = 30
        Me.Button30.Text = "30"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.Yellow
        Me.Button31.Location = New System.Drawing.Point(1004, 158)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(61, 35)
        Me.Button31.TabIndex = 31
        Me.Button31.Text = "31"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Red
        Me.Button32.Location = New System.Drawing.Point(1071, 158)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(61, 35)
        Me.Button32.TabIndex = 32
        Me.Button32.Text = "32"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.Red
        Me.Button33.Location = New System.Drawing.Point(63, 210)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(61, 35)
        Me.Button33.TabIndex = 33
        Me.Button33.Text = "33"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.Yellow
        Me.Button34.Location = New System.Drawing.Point(130, 210)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(61, 35)
        Me.Button34.TabIndex = 34
        Me.Button34.Text = "34"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.Red
        Me.Button35.Location = New System.Drawing.Point(197, 210)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(61, 35)
        Me.Button35.TabIndex = 35
        Me.Button35.Text = "35"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Yellow
        Me.Button36.Location = New System.Drawing.Point(266, 210)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(61, 35)
        Me.Button36.TabIndex = 36
        Me.Button36.Text = "36"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.Red
        Me.Button37.Location = New System.Drawing.Point(333, 210)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(61, 35)
        Me.Button37.TabIndex = 37
        Me.Button37.Text = "37"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.Yellow
        Me.Button38.Location = New System.Drawing.Point(400, 210)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(61, 35)
        Me.Button38.TabIndex = 38
        Me.Button38.Text = "38"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.Red
        Me.Button39.Location = New System.Drawing.Point(467, 210)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(61, 35)
        Me.Button39.TabIndex = 39
        Me.Button39.Text = "39"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.Yellow
        Me.Button40.Location = New System.Drawing.Point(534, 210)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(61, 35)
        Me.Button40.TabIndex = 40
        Me.Button40.Text = "40"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.Red
        Me.Button41.Location = New System.Drawing.Point(600, 210)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(61, 35)
        Me.Button41.TabIndex = 41
        Me.Button41.Text = "41"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.Yellow
        Me.Button42.Location = New System.Drawing.Point(670, 210)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(61, 35)
        Me.Button42.TabIndex = 42
        Me.Button42.Text = "42"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.Red
        Me.Button43.Location = New System.Drawing.Point(737, 210)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(61, 35)
        Me.Button43.TabIndex = 43
        Me.Button43.Text = "43"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.Yellow
        Me.Button44.Location = New System.Drawing.Point(803, 210)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(61, 35)
        Me.Button44.TabIndex = 44
        Me.Button44.Text = "44"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.Red
        Me.Button45.Location = New System.Drawing.Point(870, 210)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(61, 35)
        Me.Button45.TabIndex = 45
        Me.Button45.Text = "45"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.Yellow
        Me.Button46.Location = New System.Drawing.Point(937, 210)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(61, 35)
        Me.Button46.TabIndex = 46
        Me.Button46.Text = "46"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.Red
        Me.Button47.Location = New System.Drawing.Point(1004, 210)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(61, 35)
        Me.Button47.TabIndex = 47
        Me.Button47.Text = "47"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.Yellow
        Me.Button48.Location = New System.Drawing.Point(1071, 210)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(61, 35)
        Me.Button48.TabIndex = 48
        Me.Button48.Text = "48"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.Yellow
        Me.Button49.Location = New System.Drawing.Point(60, 295)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(61, 35)
        Me.Button49.TabIndex = 49
        Me.Button49.Text = "49"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.Red
        Me.Button50.Location = New System.Drawing.Point(129, 295)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(61, 35)
        Me.Button50.TabIndex = 50
        Me.Button50.Text = "50"
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.Yellow
        Me.Button51.Location = New System.Drawing.Point(196, 295)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(61, 35)
        Me.Button51.TabIndex = 51
        Me.Button51.Text = "51"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.Red
        Me.Button52.Location = New System.Drawing.Point(263, 295)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(61, 35)
        Me.Button52.TabIndex = 52
        Me.Button52.Text = "52"
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.Yellow
        Me.Button53.Location = New System.Drawing.Point(330, 295)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(61, 35)
        Me.Button53.TabIndex = 53
        Me.Button53.Text = "53"
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.Red
        Me.Button54.Location = New System.Drawing.Point(397, 295)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(61, 35)
        Me.Button54.TabIndex = 54
        Me.Button54.Text = "54"
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.Yellow
        Me.Button55.Location = New System.Drawing.Point(464, 295)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(61, 35)
        Me.Button55.TabIndex = 55
        Me.Button55.Text = "55"
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.Red
        Me.Button56.Location = New System.Drawing.Point(533, 295)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(61, 35)
        Me.Button56.TabIndex = 56
        Me.Button56.Text = "56"
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.Yellow
        Me.Button57.Location = New System.Drawing.Point(600, 295)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(61, 35)
        Me.Button57.TabIndex = 57
        Me.Button57.Text = "57"
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.Red
        Me.Button58.Location = New System.Drawing.Point(667, 295)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(61, 35)
        Me.Button58.TabIndex = 58
        Me.Button58.Text = "58"
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.Yellow
        Me.Button59.Location = New System.Drawing.Point(734, 295)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(61, 35)
        Me.Button59.TabIndex = 59
        Me.Button59.Text = "59"
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.Red
        Me.Button60.Location = New System.Drawing.Point(801, 295)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(61, 35)
        Me.Button60.TabIndex = 60
        Me.Button60.Text = "60"
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Me.Button61.BackColor = System.Drawing.Color.Yellow
        Me.Button61.Location = New System.Drawing.Point(867, 295)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(61, 35)
        Me.Button61.TabIndex = 61
        Me.Button61.Text = "61"
        Me.Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Me.Button62.BackColor = System.Drawing.Color.Red
        Me.Button62.Location = New System.Drawing.Point(934, 295)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(61, 35)
        Me.Button62.TabIndex = 62
        Me.Button62.Text = "62"
        Me.Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Me.Button63.BackColor = System.Drawing.Color.Yellow
        Me.Button63.Location = New System.Drawing.Point(1001, 295)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(61, 35)
        Me.Button63.TabIndex = 63
        Me.Button63.Text = "63"
        Me.Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Me.Button64.BackColor = System.Drawing.Color.Red
        Me.Button64.Location = New System.Drawing.Point(1070, 295)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(61, 35)
        Me.Button64.TabIndex = 64
        Me.Button64.Text = "64"
        Me.Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Me.Button65.BackColor = System.Drawing.Color.Red
        Me.Button65.Location = New System.Drawing.Point(60, 346)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(63, 35)
        Me.Button65.TabIndex = 65
        Me.Button65.Text = "65"
        Me.Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Me.Button66.BackColor = System.Drawing.Color.Yellow
        Me.Button66.Location = New System.Drawing.Point(129, 346)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(61, 35)
        Me.Button66.TabIndex = 66
        Me.Button66.Text = "66"
        Me.Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Me.Button67.BackColor = System.Drawing.Color.Red
        Me.Button67.Location = New System.Drawing.Point(196, 346)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(61, 35)
        Me.Button67.TabIndex = 67
        Me.Button67.Text = "67"
        Me.Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Me.Button68.BackColor = System.Drawing.Color.Yellow
        Me.Button68.Location = New System.Drawing.Point(263, 346)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(61, 35)
        Me.Button68.TabIndex = 68
        Me.Button68.Text = "68"
        Me.Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Me.Button69.BackColor = System.Drawing.Color.Red
        Me.Button69.Location = New System.Drawing.Point(329, 346)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(65, 35)
        Me.Button69.TabIndex = 69
        Me.Button69.Text = "69"
        Me.Button69.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Me.Button70.BackColor = System.Drawing.Color.Yellow
        Me.Button70.Location = New System.Drawing.Point(400, 345)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(61, 35)
        Me.Button70.TabIndex = 70
        Me.Button70.Text = "70"
        Me.Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Me.Button71.BackColor = System.Drawing.Color.Red
        Me.Button71.Location = New System.Drawing.Point(467, 346)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(61, 35)
        Me.Button71.TabIndex = 71
        Me.Button71.Text = "71"
        Me.Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Me.Button72.BackColor = System.Drawing.Color.Yellow
        Me.Button72.Location = New System.Drawing.Point(535, 346)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(61, 37)
        Me.Button72.TabIndex = 72
        Me.Button72.Text = "72"
        Me.Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Me.Button73.BackColor = System.Drawing.Color.Red
        Me.Button73.Location = New System.Drawing.Point(602, 346)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(61, 37)
        Me.Button73.TabIndex = 73
        Me.Button73.Text = "73"
        Me.Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Me.Button74.BackColor = System.Drawing.Color.Yellow
        Me.Button74.Location = New System.Drawing.Point(667, 345)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(61, 37)
        Me.Button74.TabIndex = 74
        Me.Button74.Text = "74"
        Me.Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Me.Button75.BackColor = System.Drawing.Color.Red
        Me.Button75.Location = New System.Drawing.Point(734, 346)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(61, 37)
        Me.Button75.TabIndex = 75
        Me.Button75.Text = "75"
        Me.Button75.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Me.Button76.BackColor = System.Drawing.Color.Yellow
        Me.Button76.Location = New System.Drawing.Point(802, 348)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(61, 35)
        Me.Button76.TabIndex = 76
        Me.Button76.Text = "76"
        Me.Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Me.Button77.BackColor = System.Drawing.Color.Red
        Me.Button77.Location = New System.Drawing.Point(869, 348)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(61, 35)
        Me.Button77.TabIndex = 77
        Me.Button77.Text = "77"
        Me.Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Yellow
        Me.Button78.Location = New System.Drawing.Point(936, 348)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(61, 35)
        Me.Button78.TabIndex = 78
        Me.Button78.Text = "78"
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Red
        Me.Button79.Location = New System.Drawing.Point(1003, 348)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(61, 35)
        Me.Button79.TabIndex = 79
        Me.Button79.Text = "79"
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Yellow
        Me.Button80.Location = New System.Drawing.Point(1070, 346)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(65, 35)
        Me.Button80.TabIndex = 80
        Me.Button80.Text = "80"
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Yellow
        Me.Button81.Location = New System.Drawing.Point(62, 400)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(61, 35)
        Me.Button81.TabIndex = 81
        Me.Button81.Text = "81"
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Red
        Me.Button82.Location = New System.Drawing.Point(129, 400)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(61, 35)
        Me.Button82.TabIndex = 82
        Me.Button82.Text = "82"
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Yellow
        Me.Button83.Location = New System.Drawing.Point(196, 400)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(61, 35)
        Me.Button83.TabIndex = 83
        Me.Button83.Text = "83"
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Red
        Me.Button84.Location = New System.Drawing.Point(263, 400)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(61, 37)
        Me.Button84.TabIndex = 84
        Me.Button84.Text = "84"
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Yellow
        Me.Button85.Location = New System.Drawing.Point(333, 401)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(61, 38)
        Me.Button85.TabIndex = 85
        Me.Button85.Text = "85"
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Red
        Me.Button86.Location = New System.Drawing.Point(401, 401)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(61, 38)
        Me.Button86.TabIndex = 86
        Me.Button86.Text = "86"
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Yellow
        Me.Button87.Location = New System.Drawing.Point(468, 400)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(61, 39)
        Me.Button87.TabIndex = 87
        Me.Button87.Text = "87"
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Red
        Me.Button88.Location = New System.Drawing.Point(535, 400)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(61, 39)
        Me.Button88.TabIndex = 88
        Me.Button88.Text = "88"
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Me.Button89.BackColor = System.Drawing.Color.Yellow
        Me.Button89.Location = New System.Drawing.Point(602, 400)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(61, 39)
        Me.Button89.TabIndex = 89
        Me.Button89.Text = "89"
        Me.Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Me.Button90.BackColor = System.Drawing.Color.Red
        Me.Button90.Location = New System.Drawing.Point(669, 400)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(61, 39)
        Me.Button90.TabIndex = 90
        Me.Button90.Text = "90"
        Me.Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Me.Button91.BackColor = System.Drawing.Color.Yellow
        Me.Button91.Location = New System.Drawing.Point(736, 402)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(61, 37)
        Me.Button91.TabIndex = 91
        Me.Button91.Text = "91"
        Me.Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Me.Button92.BackColor = System.Drawing.Color.Red
        Me.Button92.Location = New System.Drawing.Point(803, 402)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(61, 35)
        Me.Button92.TabIndex = 92
        Me.Button92.Text = "92"
        Me.Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Me.Button93.BackColor = System.Drawing.Color.Yellow
        Me.Button93.Location = New System.Drawing.Point(870, 402)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(61, 35)
        Me.Button93.TabIndex = 93
        Me.Button93.Text = "93"
        Me.Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Me.Button94.BackColor = System.Drawing.Color.Red
        Me.Button94.Location = New System.Drawing.Point(936, 402)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(61, 35)
        Me.Button94.TabIndex = 94
        Me.Button94.Text = "94"
        Me.Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Me.Button95.BackColor = System.Drawing.Color.Yellow
        Me.Button95.Location = New System.Drawing.Point(1003, 400)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(61, 35)
        Me.Button95.TabIndex = 95
        Me.Button95.Text = "95"
        Me.Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Me.Button96.BackColor = System.Drawing.Color.Red
        Me.Button96.Location = New System.Drawing.Point(1070, 402)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(61, 35)
        Me.Button96.TabIndex = 96
        Me.Button96.Text = "96"
        Me.Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Me.Button97.BackColor = System.Drawing.Color.Red
        Me.Button97.Location = New System.Drawing.Point(61, 463)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(61, 39)
        Me.Button97.TabIndex = 97
        Me.Button97.Text = "97"
        Me.Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Me.Button98.BackColor = System.Drawing.Color.Yellow
        Me.Button98.Location = New System.Drawing.Point(132, 463)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(61, 39)
        Me.Button98.TabIndex = 98
        Me.Button98.Text = "98"
        Me.Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Me.Button99.BackColor = System.Drawing.Color.Red
        Me.Button99.Location = New System.Drawing.Point(199, 463)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(61, 39)
        Me.Button99.TabIndex = 99
        Me.Button99.Text = "99"
        Me.Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Me.Button100.BackColor = System.Drawing.Color.Yellow
        Me.Button100.Location = New System.Drawing.Point(266, 463)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(61, 39)
        Me.Button100.TabIndex = 100
        Me.Button100.Text = "100"
        Me.Button100.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(506, 251)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(191, 38)
        Me.TextBox1.TabIndex = 101
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button101
        '
        Me.Button101.BackColor = System.Drawing.Color.Red
        Me.Button101.Location = New System.Drawing.Point(336, 463)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(61, 39)
        Me.Button101.TabIndex = 102
        Me.Button101.Text = "101"
        Me.Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Me.Button102.BackColor = System.Drawing.Color.Yellow
        Me.Button102.Location = New System.Drawing.Point(403, 463)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(61, 39)
        Me.Button102.TabIndex = 103
        Me.Button102.Text = "102"
        Me.Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Me.Button103.BackColor = System.Drawing.Color.Red
        Me.Button103.Location = New System.Drawing.Point(468, 463)
        Me.Button103.Name = "Button103"
        Me.Button103.Size = New System.Drawing.Size(61, 39)
        Me.Button103.TabIndex = 104
        Me.Button103.Text = "103"
        Me.Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Me.Button104.BackColor = System.Drawing.Color.Yellow
        Me.Button104.Location = New System.Drawing.Point(536, 463)
        Me.Button104.Name = "Button104"
        Me.Button104.Size = New System.Drawing.Size(60, 39)
        Me.Button104.TabIndex = 105
        Me.Button104.Text = "104"
        Me.Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Me.Button105.BackColor = System.Drawing.Color.Red
        Me.Button105.Location = New System.Drawing.Point(602, 463)
        Me.Button105.Name = "Button105"
        Me.Button105.Size = New System.Drawing.Size(60, 39)
        Me.Button105.TabIndex = 106
        Me.Button105.Text = "105"
        Me.Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Me.Button106.BackColor = System.Drawing.Color.Yellow
        Me.Button106.Location = New System.Drawing.Point(667, 463)
        Me.Button106.Name = "Button106"
        Me.Button106.Size = New System.Drawing.Size(59, 39)
        Me.Button106.TabIndex = 107
        Me.Button106.Text = "106"
        Me.Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Me.Button107.BackColor = System.Drawing.Color.Red
        Me.Button107.Location = New System.Drawing.Point(737, 463)
        Me.Button107.Name = "Button107"
        Me.Button107.Size = New System.Drawing.Size(59, 39)
        Me.Button107.TabIndex = 108
        Me.Button107.Text = "107"
        Me.Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Me.Button108.BackColor = System.Drawing.Color.Yellow
        Me.Button108.Location = New System.Drawing.Point(805, 463)
        Me.Button108.Name = "Button108"
        Me.Button108.Size = New System.Drawing.Size(58, 39)
        Me.Button108.TabIndex = 109
        Me.Button108.Text = "108"
        Me.Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Me.Button109.BackColor = System.Drawing.Color.Red
        Me.Button109.Location = New System.Drawing.Point(536, 566)
        Me.Button109.Name = "Button109"
        Me.Button109.Size = New System.Drawing.Size(71, 39)
        Me.Button109.TabIndex = 118
        Me.Button109.Text = "1000"
        Me.Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Me.Button110.BackColor = System.Drawing.Color.Yellow
        Me.Button110.Location = New System.Drawing.Point(572, 521)
        Me.Button110.Name = "Button110"
        Me.Button110.Size = New System.Drawing.Size(71, 39)
        Me.Button110.TabIndex = 117
        Me.Button110.Text = "900"
        Me.Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Me.Button111.BackColor = System.Drawing.Color.Yellow
        Me.Button111.Location = New System.Drawing.Point(495, 521)
        Me.Button111.Name = "Button111"
        Me.Button111.Size = New System.Drawing.Size(71, 39)
        Me.Button111.TabIndex = 116
        Me.Button111.Text = "800"
        Me.Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Me.Button112.BackColor = System.Drawing.Color.Red
        Me.Button112.Location = New System.Drawing.Point(307, 566)
        Me.Button112.Name = "Button112"
        Me.Button112.Size = New System.Drawing.Size(71, 39)
        Me.Button112.TabIndex = 115
        Me.Button112.Text = "700"
        Me.Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Me.Button113.BackColor = System.Drawing.Color.Yellow
        Me.Button113.Location = New System.Drawing.Point(343, 521)
        Me.Button113.Name = "Button113"
        Me.Button113.Size = New System.Drawing.Size(71, 39)
        Me.Button113.TabIndex = 114
        Me.Button113.Text = "600"
        Me.Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Me.Button114.BackColor = System.Drawing.Color.Red
        Me.Button114.Location = New System.Drawing.Point(266, 521)
        Me.Button114.Name = "Button114"
        Me.Button114.Size = New System.Drawing.Size(71, 39)
        Me.Button114.TabIndex = 113
        Me.Button114.Text = "500"
        Me.Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Me.Button115.BackColor = System.Drawing.Color.Yellow
        Me.Button115.Location = New System.Drawing.Point(166, 521)
        Me.Button115.Name = "Button115"
        Me.Button115.Size = New System.Drawing.Size(71, 39)
        Me.Button115.TabIndex = 112
        Me.Button115.Text = "400"
        Me.Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Me.Button116.BackColor = System.Drawing.Color.Red
        Me.Button116.Location = New System.Drawing.Point(129, 566)
        Me.Button116.Name = "Button116"
        Me.Button116.Size = New System.Drawing.Size(71, 39)
        Me.Button116.TabIndex = 111
        Me.Button116.Text = "300"
        Me.Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Me.Button117.BackColor = System.Drawing.Color.Yellow
        Me.Button117.Location = New System.Drawing.Point(89, 521)
        Me.Button117.Name = "Button117"
        Me.Button117.Size = New System.Drawing.Size(71, 39)
        Me.Button117.TabIndex = 110
        Me.Button117.Text = "200"
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Ivory
        Me.Label2.Location = New System.Drawing.Point(897, 476)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 26)
        Me.Label2.TabIndex = 119
        Me.Label2.Text = "Guess the number then click the button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to see if you are" & _
            " right"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Ivory
        Me.Label3.Location = New System.Drawing.Point(330, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(572, 16)
        Me.Label3.TabIndex = 120
        Me.Label3.Text = "The idea is to guess what the roman numeral is and then click on the button to se" & _
            "e if you are right"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Ivory
        Me.Label4.Location = New System.Drawing.Point(232, 253)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(259, 33)
        Me.Label4.TabIndex = 121
        Me.Label4.Text = "Roman Numeral Is"
        '
        'RomanNumerals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.MidnightBlue
        Me.ClientSize = New System.Drawing.Size(1227, 620)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button109)
        Me.Controls.Add(Me.Button110)
        Me.Controls.Add(Me.Button111)
        Me.Controls.Add(Me.Button112)
        Me.Controls.Add(Me.Button113)
        Me.Controls.Add(Me.Button114)
        Me.Controls.Add(Me.Button115)
        Me.Controls.Add(Me.Button116)
        Me.Controls.Add(Me.Button117)
        Me.Controls.Add(Me.Button108)
        Me.Controls.Add(Me.Button107)
        Me.Controls.Add(Me.Button106)
        Me.Controls.Add(Me.Button105)
        Me.Controls.Add(Me.Button104)
        Me.Controls.Add(Me.Button103)
        Me.Controls.Add(Me.Button102)
        Me.Controls.Add(Me.Button101)
        Me.Controls.Add(Me.TextBox1)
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
        Me.Controls.Add(Me.Button51)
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
        Me.Controls.Add(Me.Button38)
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
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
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
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RomanNumerals"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
